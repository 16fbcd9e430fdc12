Option Strict Off
Option Explicit On

Namespace dsMSPTableAdapters
    
    ' The members of the generated adapter that the other pieces use and none holds: the adapter,
    ' connection, transaction and command collection, and the Insert/Update commands.
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class MSP_RESOURCESTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "MSP_RESOURCES"
            tableMapping.ColumnMappings.Add("PROJ_ID", "PROJ_ID")
            tableMapping.ColumnMappings.Add("RES_UID", "RES_UID")
            tableMapping.ColumnMappings.Add("RES_GUID", "RES_GUID")
            tableMapping.ColumnMappings.Add("RES_ID", "RES_ID")
            tableMapping.ColumnMappings.Add("RES_NAME", "RES_NAME")
            tableMapping.ColumnMappings.Add("RES_RTYPE", "RES_RTYPE")
            tableMapping.ColumnMappings.Add("change_flag", "change_flag")
            tableMapping.ColumnMappings.Add("RES_CODE", "RES_CODE")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE1_GUID", "RES_OUTLINECODE1_GUID")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE2_GUID", "RES_OUTLINECODE2_GUID")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE3_GUID", "RES_OUTLINECODE3_GUID")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE4_GUID", "RES_OUTLINECODE4_GUID")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE5_GUID", "RES_OUTLINECODE5_GUID")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE6_GUID", "RES_OUTLINECODE6_GUID")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE7_GUID", "RES_OUTLINECODE7_GUID")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE8_GUID", "RES_OUTLINECODE8_GUID")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE9_GUID", "RES_OUTLINECODE9_GUID")
            tableMapping.ColumnMappings.Add("RES_OUTLINECODE10_GUID", "RES_OUTLINECODE10_GUID")
            tableMapping.ColumnMappings.Add("RES_STANDARD_RATE", "RES_STANDARD_RATE")
            tableMapping.ColumnMappings.Add("RES_OVERTIME_RATE", "RES_OVERTIME_RATE")
            tableMapping.ColumnMappings.Add("RES_COST_PER_USE", "RES_COST_PER_USE")
            tableMapping.ColumnMappings.Add("RES_EMAIL_ADDRESS", "RES_EMAIL_ADDRESS")
            tableMapping.ColumnMappings.Add("RES_MATERIAL_LABEL", "RES_MATERIAL_LABEL")
            tableMapping.ColumnMappings.Add("RES_GROUP", "RES_GROUP")
            tableMapping.ColumnMappings.Add("RES_MAX_UNITS", "RES_MAX_UNITS")
            tableMapping.ColumnMappings.Add("RES_BOOKING_TYPE", "RES_BOOKING_TYPE")
            tableMapping.ColumnMappings.Add("RES_CANLEVEL", "RES_CANLEVEL")
            tableMapping.ColumnMappings.Add("RES_HYPERLINK", "RES_HYPERLINK")
            tableMapping.ColumnMappings.Add("RES_HYPERLINK_HREF", "RES_HYPERLINK_HREF")
            tableMapping.ColumnMappings.Add("RES_NTACCOUNT", "RES_NTACCOUNT")
            tableMapping.ColumnMappings.Add("RES_IS_GENERIC", "RES_IS_GENERIC")
            tableMapping.ColumnMappings.Add("RES_IS_TEAM", "RES_IS_TEAM")
            tableMapping.ColumnMappings.Add("RES_BASE_CALENDAR", "RES_BASE_CALENDAR")
            tableMapping.ColumnMappings.Add("RES_COST_CENTER", "RES_COST_CENTER")
            tableMapping.ColumnMappings.Add("RES_WORK", "RES_WORK")
            tableMapping.ColumnMappings.Add("RES_ACT_WORK", "RES_ACT_WORK")
            tableMapping.ColumnMappings.Add("RES_REM_WORK", "RES_REM_WORK")
            tableMapping.ColumnMappings.Add("RES_ACT_COST", "RES_ACT_COST")
            tableMapping.ColumnMappings.Add("RES_ACT_OVERTIME_COST", "RES_ACT_OVERTIME_COST")
            tableMapping.ColumnMappings.Add("RES_ACT_OVERTIME_WORK", "RES_ACT_OVERTIME_WORK")
            tableMapping.ColumnMappings.Add("RES_COST_VARIANCE", "RES_COST_VARIANCE")
            tableMapping.ColumnMappings.Add("RES_WORK_VARIANCE", "RES_WORK_VARIANCE")
            tableMapping.ColumnMappings.Add("RES_BUDGET_COST", "RES_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BUDGET_WORK", "RES_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BCWP", "RES_BCWP")
            tableMapping.ColumnMappings.Add("RES_BCWS", "RES_BCWS")
            tableMapping.ColumnMappings.Add("RES_DUR1", "RES_DUR1")
            tableMapping.ColumnMappings.Add("RES_DUR2", "RES_DUR2")
            tableMapping.ColumnMappings.Add("RES_DUR3", "RES_DUR3")
            tableMapping.ColumnMappings.Add("RES_DUR4", "RES_DUR4")
            tableMapping.ColumnMappings.Add("RES_DUR5", "RES_DUR5")
            tableMapping.ColumnMappings.Add("RES_DUR6", "RES_DUR6")
            tableMapping.ColumnMappings.Add("RES_DUR7", "RES_DUR7")
            tableMapping.ColumnMappings.Add("RES_DUR8", "RES_DUR8")
            tableMapping.ColumnMappings.Add("RES_DUR9", "RES_DUR9")
            tableMapping.ColumnMappings.Add("RES_DUR10", "RES_DUR10")
            tableMapping.ColumnMappings.Add("RES_COST", "RES_COST")
            tableMapping.ColumnMappings.Add("RES_COST1", "RES_COST1")
            tableMapping.ColumnMappings.Add("RES_COST2", "RES_COST2")
            tableMapping.ColumnMappings.Add("RES_COST3", "RES_COST3")
            tableMapping.ColumnMappings.Add("RES_COST4", "RES_COST4")
            tableMapping.ColumnMappings.Add("RES_COST5", "RES_COST5")
            tableMapping.ColumnMappings.Add("RES_COST6", "RES_COST6")
            tableMapping.ColumnMappings.Add("RES_COST7", "RES_COST7")
            tableMapping.ColumnMappings.Add("RES_COST8", "RES_COST8")
            tableMapping.ColumnMappings.Add("RES_COST9", "RES_COST9")
            tableMapping.ColumnMappings.Add("RES_COST10", "RES_COST10")
            tableMapping.ColumnMappings.Add("RES_FLAG1", "RES_FLAG1")
            tableMapping.ColumnMappings.Add("RES_FLAG2", "RES_FLAG2")
            tableMapping.ColumnMappings.Add("RES_FLAG3", "RES_FLAG3")
            tableMapping.ColumnMappings.Add("RES_FLAG4", "RES_FLAG4")
            tableMapping.ColumnMappings.Add("RES_FLAG5", "RES_FLAG5")
            tableMapping.ColumnMappings.Add("RES_FLAG6", "RES_FLAG6")
            tableMapping.ColumnMappings.Add("RES_FLAG7", "RES_FLAG7")
            tableMapping.ColumnMappings.Add("RES_FLAG8", "RES_FLAG8")
            tableMapping.ColumnMappings.Add("RES_FLAG9", "RES_FLAG9")
            tableMapping.ColumnMappings.Add("RES_FLAG10", "RES_FLAG10")
            tableMapping.ColumnMappings.Add("RES_FLAG11", "RES_FLAG11")
            tableMapping.ColumnMappings.Add("RES_FLAG12", "RES_FLAG12")
            tableMapping.ColumnMappings.Add("RES_FLAG13", "RES_FLAG13")
            tableMapping.ColumnMappings.Add("RES_FLAG14", "RES_FLAG14")
            tableMapping.ColumnMappings.Add("RES_FLAG15", "RES_FLAG15")
            tableMapping.ColumnMappings.Add("RES_FLAG16", "RES_FLAG16")
            tableMapping.ColumnMappings.Add("RES_FLAG17", "RES_FLAG17")
            tableMapping.ColumnMappings.Add("RES_FLAG18", "RES_FLAG18")
            tableMapping.ColumnMappings.Add("RES_FLAG19", "RES_FLAG19")
            tableMapping.ColumnMappings.Add("RES_FLAG20", "RES_FLAG20")
            tableMapping.ColumnMappings.Add("RES_NUM1", "RES_NUM1")
            tableMapping.ColumnMappings.Add("RES_NUM2", "RES_NUM2")
            tableMapping.ColumnMappings.Add("RES_NUM3", "RES_NUM3")
            tableMapping.ColumnMappings.Add("RES_NUM4", "RES_NUM4")
            tableMapping.ColumnMappings.Add("RES_NUM5", "RES_NUM5")
            tableMapping.ColumnMappings.Add("RES_NUM6", "RES_NUM6")
            tableMapping.ColumnMappings.Add("RES_NUM7", "RES_NUM7")
            tableMapping.ColumnMappings.Add("RES_NUM8", "RES_NUM8")
            tableMapping.ColumnMappings.Add("RES_NUM9", "RES_NUM9")
            tableMapping.ColumnMappings.Add("RES_NUM10", "RES_NUM10")
            tableMapping.ColumnMappings.Add("RES_NUM11", "RES_NUM11")
            tableMapping.ColumnMappings.Add("RES_NUM12", "RES_NUM12")
            tableMapping.ColumnMappings.Add("RES_NUM13", "RES_NUM13")
            tableMapping.ColumnMappings.Add("RES_NUM14", "RES_NUM14")
            tableMapping.ColumnMappings.Add("RES_NUM15", "RES_NUM15")
            tableMapping.ColumnMappings.Add("RES_NUM16", "RES_NUM16")
            tableMapping.ColumnMappings.Add("RES_NUM17", "RES_NUM17")
            tableMapping.ColumnMappings.Add("RES_NUM18", "RES_NUM18")
            tableMapping.ColumnMappings.Add("RES_NUM19", "RES_NUM19")
            tableMapping.ColumnMappings.Add("RES_NUM20", "RES_NUM20")
            tableMapping.ColumnMappings.Add("RES_DATE1", "RES_DATE1")
            tableMapping.ColumnMappings.Add("RES_DATE2", "RES_DATE2")
            tableMapping.ColumnMappings.Add("RES_DATE3", "RES_DATE3")
            tableMapping.ColumnMappings.Add("RES_DATE4", "RES_DATE4")
            tableMapping.ColumnMappings.Add("RES_DATE5", "RES_DATE5")
            tableMapping.ColumnMappings.Add("RES_DATE6", "RES_DATE6")
            tableMapping.ColumnMappings.Add("RES_DATE7", "RES_DATE7")
            tableMapping.ColumnMappings.Add("RES_DATE8", "RES_DATE8")
            tableMapping.ColumnMappings.Add("RES_DATE9", "RES_DATE9")
            tableMapping.ColumnMappings.Add("RES_DATE10", "RES_DATE10")
            tableMapping.ColumnMappings.Add("RES_TEXT1", "RES_TEXT1")
            tableMapping.ColumnMappings.Add("RES_TEXT2", "RES_TEXT2")
            tableMapping.ColumnMappings.Add("RES_TEXT3", "RES_TEXT3")
            tableMapping.ColumnMappings.Add("RES_TEXT4", "RES_TEXT4")
            tableMapping.ColumnMappings.Add("RES_TEXT5", "RES_TEXT5")
            tableMapping.ColumnMappings.Add("RES_TEXT6", "RES_TEXT6")
            tableMapping.ColumnMappings.Add("RES_TEXT7", "RES_TEXT7")
            tableMapping.ColumnMappings.Add("RES_TEXT8", "RES_TEXT8")
            tableMapping.ColumnMappings.Add("RES_TEXT9", "RES_TEXT9")
            tableMapping.ColumnMappings.Add("RES_TEXT10", "RES_TEXT10")
            tableMapping.ColumnMappings.Add("RES_TEXT11", "RES_TEXT11")
            tableMapping.ColumnMappings.Add("RES_TEXT12", "RES_TEXT12")
            tableMapping.ColumnMappings.Add("RES_TEXT13", "RES_TEXT13")
            tableMapping.ColumnMappings.Add("RES_TEXT14", "RES_TEXT14")
            tableMapping.ColumnMappings.Add("RES_TEXT15", "RES_TEXT15")
            tableMapping.ColumnMappings.Add("RES_TEXT16", "RES_TEXT16")
            tableMapping.ColumnMappings.Add("RES_TEXT17", "RES_TEXT17")
            tableMapping.ColumnMappings.Add("RES_TEXT18", "RES_TEXT18")
            tableMapping.ColumnMappings.Add("RES_TEXT19", "RES_TEXT19")
            tableMapping.ColumnMappings.Add("RES_TEXT20", "RES_TEXT20")
            tableMapping.ColumnMappings.Add("RES_TEXT21", "RES_TEXT21")
            tableMapping.ColumnMappings.Add("RES_TEXT22", "RES_TEXT22")
            tableMapping.ColumnMappings.Add("RES_TEXT23", "RES_TEXT23")
            tableMapping.ColumnMappings.Add("RES_TEXT24", "RES_TEXT24")
            tableMapping.ColumnMappings.Add("RES_TEXT25", "RES_TEXT25")
            tableMapping.ColumnMappings.Add("RES_TEXT26", "RES_TEXT26")
            tableMapping.ColumnMappings.Add("RES_TEXT27", "RES_TEXT27")
            tableMapping.ColumnMappings.Add("RES_TEXT28", "RES_TEXT28")
            tableMapping.ColumnMappings.Add("RES_TEXT29", "RES_TEXT29")
            tableMapping.ColumnMappings.Add("RES_TEXT30", "RES_TEXT30")
            tableMapping.ColumnMappings.Add("RES_BASE_WORK", "RES_BASE_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE1_WORK", "RES_BASE1_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE2_WORK", "RES_BASE2_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE3_WORK", "RES_BASE3_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE4_WORK", "RES_BASE4_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE5_WORK", "RES_BASE5_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE6_WORK", "RES_BASE6_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE7_WORK", "RES_BASE7_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE8_WORK", "RES_BASE8_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE9_WORK", "RES_BASE9_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE10_WORK", "RES_BASE10_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE_COST", "RES_BASE_COST")
            tableMapping.ColumnMappings.Add("RES_BASE1_COST", "RES_BASE1_COST")
            tableMapping.ColumnMappings.Add("RES_BASE2_COST", "RES_BASE2_COST")
            tableMapping.ColumnMappings.Add("RES_BASE3_COST", "RES_BASE3_COST")
            tableMapping.ColumnMappings.Add("RES_BASE4_COST", "RES_BASE4_COST")
            tableMapping.ColumnMappings.Add("RES_BASE5_COST", "RES_BASE5_COST")
            tableMapping.ColumnMappings.Add("RES_BASE6_COST", "RES_BASE6_COST")
            tableMapping.ColumnMappings.Add("RES_BASE7_COST", "RES_BASE7_COST")
            tableMapping.ColumnMappings.Add("RES_BASE8_COST", "RES_BASE8_COST")
            tableMapping.ColumnMappings.Add("RES_BASE9_COST", "RES_BASE9_COST")
            tableMapping.ColumnMappings.Add("RES_BASE10_COST", "RES_BASE10_COST")
            tableMapping.ColumnMappings.Add("RES_BASE_BUDGET_WORK", "RES_BASE_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE1_BUDGET_WORK", "RES_BASE1_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE2_BUDGET_WORK", "RES_BASE2_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE3_BUDGET_WORK", "RES_BASE3_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE4_BUDGET_WORK", "RES_BASE4_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE5_BUDGET_WORK", "RES_BASE5_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE6_BUDGET_WORK", "RES_BASE6_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE7_BUDGET_WORK", "RES_BASE7_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE8_BUDGET_WORK", "RES_BASE8_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE9_BUDGET_WORK", "RES_BASE9_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE10_BUDGET_WORK", "RES_BASE10_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("RES_BASE_BUDGET_COST", "RES_BASE_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE1_BUDGET_COST", "RES_BASE1_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE2_BUDGET_COST", "RES_BASE2_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE3_BUDGET_COST", "RES_BASE3_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE4_BUDGET_COST", "RES_BASE4_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE5_BUDGET_COST", "RES_BASE5_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE6_BUDGET_COST", "RES_BASE6_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE7_BUDGET_COST", "RES_BASE7_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE8_BUDGET_COST", "RES_BASE8_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE9_BUDGET_COST", "RES_BASE9_BUDGET_COST")
            tableMapping.ColumnMappings.Add("RES_BASE10_BUDGET_COST", "RES_BASE10_BUDGET_COST")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [msp].[RESOURCES] ([PROJ_ID], [RES_UID], [RES_GUID], [RES_ID], [RES_"& _
                "NAME], [RES_RTYPE], [change_flag], [RES_CODE], [RES_OUTLINECODE1_GUID], [RES_OUT"& _
                "LINECODE2_GUID], [RES_OUTLINECODE3_GUID], [RES_OUTLINECODE4_GUID], [RES_OUTLINEC"& _
                "ODE5_GUID], [RES_OUTLINECODE6_GUID], [RES_OUTLINECODE7_GUID], [RES_OUTLINECODE8_"& _
                "GUID], [RES_OUTLINECODE9_GUID], [RES_OUTLINECODE10_GUID], [RES_STANDARD_RATE], ["& _
                "RES_OVERTIME_RATE], [RES_COST_PER_USE], [RES_EMAIL_ADDRESS], [RES_MATERIAL_LABEL"& _
                "], [RES_GROUP], [RES_MAX_UNITS], [RES_BOOKING_TYPE], [RES_CANLEVEL], [RES_HYPERL"& _
                "INK], [RES_HYPERLINK_HREF], [RES_NTACCOUNT], [RES_IS_GENERIC], [RES_IS_TEAM], [R"& _
                "ES_BASE_CALENDAR], [RES_COST_CENTER], [RES_WORK], [RES_ACT_WORK], [RES_REM_WORK]"& _
                ", [RES_ACT_COST], [RES_ACT_OVERTIME_COST], [RES_ACT_OVERTIME_WORK], [RES_COST_VA"& _
                "RIANCE], [RES_WORK_VARIANCE], [RES_BUDGET_COST], [RES_BUDGET_WORK], [RES_BCWP], "& _
                "[RES_BCWS], [RES_DUR1], [RES_DUR2], [RES_DUR3], [RES_DUR4], [RES_DUR5], [RES_DUR"& _
                "6], [RES_DUR7], [RES_DUR8], [RES_DUR9], [RES_DUR10], [RES_COST], [RES_COST1], [R"& _
                "ES_COST2], [RES_COST3], [RES_COST4], [RES_COST5], [RES_COST6], [RES_COST7], [RES"& _
                "_COST8], [RES_COST9], [RES_COST10], [RES_FLAG1], [RES_FLAG2], [RES_FLAG3], [RES_"& _
                "FLAG4], [RES_FLAG5], [RES_FLAG6], [RES_FLAG7], [RES_FLAG8], [RES_FLAG9], [RES_FL"& _
                "AG10], [RES_FLAG11], [RES_FLAG12], [RES_FLAG13], [RES_FLAG14], [RES_FLAG15], [RE"& _
                "S_FLAG16], [RES_FLAG17], [RES_FLAG18], [RES_FLAG19], [RES_FLAG20], [RES_NUM1], ["& _
                "RES_NUM2], [RES_NUM3], [RES_NUM4], [RES_NUM5], [RES_NUM6], [RES_NUM7], [RES_NUM8"& _
                "], [RES_NUM9], [RES_NUM10], [RES_NUM11], [RES_NUM12], [RES_NUM13], [RES_NUM14], "& _
                "[RES_NUM15], [RES_NUM16], [RES_NUM17], [RES_NUM18], [RES_NUM19], [RES_NUM20], [R"& _
                "ES_DATE1], [RES_DATE2], [RES_DATE3], [RES_DATE4], [RES_DATE5], [RES_DATE6], [RES"& _
                "_DATE7], [RES_DATE8], [RES_DATE9], [RES_DATE10], [RES_TEXT1], [RES_TEXT2], [RES_"& _
                "TEXT3], [RES_TEXT4], [RES_TEXT5], [RES_TEXT6], [RES_TEXT7], [RES_TEXT8], [RES_TE"& _
                "XT9], [RES_TEXT10], [RES_TEXT11], [RES_TEXT12], [RES_TEXT13], [RES_TEXT14], [RES"& _
                "_TEXT15], [RES_TEXT16], [RES_TEXT17], [RES_TEXT18], [RES_TEXT19], [RES_TEXT20], "& _
                "[RES_TEXT21], [RES_TEXT22], [RES_TEXT23], [RES_TEXT24], [RES_TEXT25], [RES_TEXT2"& _
                "6], [RES_TEXT27], [RES_TEXT28], [RES_TEXT29], [RES_TEXT30], [RES_BASE_WORK], [RE"& _
                "S_BASE1_WORK], [RES_BASE2_WORK], [RES_BASE3_WORK], [RES_BASE4_WORK], [RES_BASE5_"& _
                "WORK], [RES_BASE6_WORK], [RES_BASE7_WORK], [RES_BASE8_WORK], [RES_BASE9_WORK], ["& _
                "RES_BASE10_WORK], [RES_BASE_COST], [RES_BASE1_COST], [RES_BASE2_COST], [RES_BASE"& _
                "3_COST], [RES_BASE4_COST], [RES_BASE5_COST], [RES_BASE6_COST], [RES_BASE7_COST],"& _
                " [RES_BASE8_COST], [RES_BASE9_COST], [RES_BASE10_COST], [RES_BASE_BUDGET_WORK], "& _
                "[RES_BASE1_BUDGET_WORK], [RES_BASE2_BUDGET_WORK], [RES_BASE3_BUDGET_WORK], [RES_"& _
                "BASE4_BUDGET_WORK], [RES_BASE5_BUDGET_WORK], [RES_BASE6_BUDGET_WORK], [RES_BASE7"& _
                "_BUDGET_WORK], [RES_BASE8_BUDGET_WORK], [RES_BASE9_BUDGET_WORK], [RES_BASE10_BUD"& _
                "GET_WORK], [RES_BASE_BUDGET_COST], [RES_BASE1_BUDGET_COST], [RES_BASE2_BUDGET_CO"& _
                "ST], [RES_BASE3_BUDGET_COST], [RES_BASE4_BUDGET_COST], [RES_BASE5_BUDGET_COST], "& _
                "[RES_BASE6_BUDGET_COST], [RES_BASE7_BUDGET_COST], [RES_BASE8_BUDGET_COST], [RES_"& _
                "BASE9_BUDGET_COST], [RES_BASE10_BUDGET_COST]) VALUES (@PROJ_ID, @RES_UID, @RES_G"& _
                "UID, @RES_ID, @RES_NAME, @RES_RTYPE, @change_flag, @RES_CODE, @RES_OUTLINECODE1_"& _
                "GUID, @RES_OUTLINECODE2_GUID, @RES_OUTLINECODE3_GUID, @RES_OUTLINECODE4_GUID, @R"& _
                "ES_OUTLINECODE5_GUID, @RES_OUTLINECODE6_GUID, @RES_OUTLINECODE7_GUID, @RES_OUTLI"& _
                "NECODE8_GUID, @RES_OUTLINECODE9_GUID, @RES_OUTLINECODE10_GUID, @RES_STANDARD_RAT"& _
                "E, @RES_OVERTIME_RATE, @RES_COST_PER_USE, @RES_EMAIL_ADDRESS, @RES_MATERIAL_LABE"& _
                "L, @RES_GROUP, @RES_MAX_UNITS, @RES_BOOKING_TYPE, @RES_CANLEVEL, @RES_HYPERLINK,"& _
                " @RES_HYPERLINK_HREF, @RES_NTACCOUNT, @RES_IS_GENERIC, @RES_IS_TEAM, @RES_BASE_C"& _
                "ALENDAR, @RES_COST_CENTER, @RES_WORK, @RES_ACT_WORK, @RES_REM_WORK, @RES_ACT_COS"& _
                "T, @RES_ACT_OVERTIME_COST, @RES_ACT_OVERTIME_WORK, @RES_COST_VARIANCE, @RES_WORK"& _
                "_VARIANCE, @RES_BUDGET_COST, @RES_BUDGET_WORK, @RES_BCWP, @RES_BCWS, @RES_DUR1, "& _
                "@RES_DUR2, @RES_DUR3, @RES_DUR4, @RES_DUR5, @RES_DUR6, @RES_DUR7, @RES_DUR8, @RE"& _
                "S_DUR9, @RES_DUR10, @RES_COST, @RES_COST1, @RES_COST2, @RES_COST3, @RES_COST4, @"& _
                "RES_COST5, @RES_COST6, @RES_COST7, @RES_COST8, @RES_COST9, @RES_COST10, @RES_FLA"& _
                "G1, @RES_FLAG2, @RES_FLAG3, @RES_FLAG4, @RES_FLAG5, @RES_FLAG6, @RES_FLAG7, @RES"& _
                "_FLAG8, @RES_FLAG9, @RES_FLAG10, @RES_FLAG11, @RES_FLAG12, @RES_FLAG13, @RES_FLA"& _
                "G14, @RES_FLAG15, @RES_FLAG16, @RES_FLAG17, @RES_FLAG18, @RES_FLAG19, @RES_FLAG2"& _
                "0, @RES_NUM1, @RES_NUM2, @RES_NUM3, @RES_NUM4, @RES_NUM5, @RES_NUM6, @RES_NUM7, "& _
                "@RES_NUM8, @RES_NUM9, @RES_NUM10, @RES_NUM11, @RES_NUM12, @RES_NUM13, @RES_NUM14"& _
                ", @RES_NUM15, @RES_NUM16, @RES_NUM17, @RES_NUM18, @RES_NUM19, @RES_NUM20, @RES_D"& _
                "ATE1, @RES_DATE2, @RES_DATE3, @RES_DATE4, @RES_DATE5, @RES_DATE6, @RES_DATE7, @R"& _
                "ES_DATE8, @RES_DATE9, @RES_DATE10, @RES_TEXT1, @RES_TEXT2, @RES_TEXT3, @RES_TEXT"& _
                "4, @RES_TEXT5, @RES_TEXT6, @RES_TEXT7, @RES_TEXT8, @RES_TEXT9, @RES_TEXT10, @RES"& _
                "_TEXT11, @RES_TEXT12, @RES_TEXT13, @RES_TEXT14, @RES_TEXT15, @RES_TEXT16, @RES_T"& _
                "EXT17, @RES_TEXT18, @RES_TEXT19, @RES_TEXT20, @RES_TEXT21, @RES_TEXT22, @RES_TEX"& _
                "T23, @RES_TEXT24, @RES_TEXT25, @RES_TEXT26, @RES_TEXT27, @RES_TEXT28, @RES_TEXT2"& _
                "9, @RES_TEXT30, @RES_BASE_WORK, @RES_BASE1_WORK, @RES_BASE2_WORK, @RES_BASE3_WOR"& _
                "K, @RES_BASE4_WORK, @RES_BASE5_WORK, @RES_BASE6_WORK, @RES_BASE7_WORK, @RES_BASE"& _
                "8_WORK, @RES_BASE9_WORK, @RES_BASE10_WORK, @RES_BASE_COST, @RES_BASE1_COST, @RES"& _
                "_BASE2_COST, @RES_BASE3_COST, @RES_BASE4_COST, @RES_BASE5_COST, @RES_BASE6_COST,"& _
                " @RES_BASE7_COST, @RES_BASE8_COST, @RES_BASE9_COST, @RES_BASE10_COST, @RES_BASE_"& _
                "BUDGET_WORK, @RES_BASE1_BUDGET_WORK, @RES_BASE2_BUDGET_WORK, @RES_BASE3_BUDGET_W"& _
                "ORK, @RES_BASE4_BUDGET_WORK, @RES_BASE5_BUDGET_WORK, @RES_BASE6_BUDGET_WORK, @RE"& _
                "S_BASE7_BUDGET_WORK, @RES_BASE8_BUDGET_WORK, @RES_BASE9_BUDGET_WORK, @RES_BASE10"& _
                "_BUDGET_WORK, @RES_BASE_BUDGET_COST, @RES_BASE1_BUDGET_COST, @RES_BASE2_BUDGET_C"& _
                "OST, @RES_BASE3_BUDGET_COST, @RES_BASE4_BUDGET_COST, @RES_BASE5_BUDGET_COST, @RE"& _
                "S_BASE6_BUDGET_COST, @RES_BASE7_BUDGET_COST, @RES_BASE8_BUDGET_COST, @RES_BASE9_"& _
                "BUDGET_COST, @RES_BASE10_BUDGET_COST)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJ_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_RTYPE", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_RTYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@change_flag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "change_flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_CODE", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE1_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE1_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE2_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE2_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE3_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE3_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE4_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE4_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE5_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE5_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE6_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE6_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE7_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE7_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE8_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE8_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE9_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE9_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE10_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE10_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_STANDARD_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_STANDARD_RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OVERTIME_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OVERTIME_RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST_PER_USE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_PER_USE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_EMAIL_ADDRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_EMAIL_ADDRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_MATERIAL_LABEL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_MATERIAL_LABEL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_GROUP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_GROUP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_MAX_UNITS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_MAX_UNITS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BOOKING_TYPE", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BOOKING_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_CANLEVEL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_CANLEVEL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_HYPERLINK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_HYPERLINK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_HYPERLINK_HREF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_HYPERLINK_HREF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NTACCOUNT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NTACCOUNT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_IS_GENERIC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_IS_GENERIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_IS_TEAM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_IS_TEAM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_CALENDAR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_CALENDAR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST_CENTER", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_CENTER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ACT_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_REM_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_REM_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ACT_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ACT_OVERTIME_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_OVERTIME_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ACT_OVERTIME_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_OVERTIME_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_WORK_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_WORK_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BCWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BCWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BCWS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BCWS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM19", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM20", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE6", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE7", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE8", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE10", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT17", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT18", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT19", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT20", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT21", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT21", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT22", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT22", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT23", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT23", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT24", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT24", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT25", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT25", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT26", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT26", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT27", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT27", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT28", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT28", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT29", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT29", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT30", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT30", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE1_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE2_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE3_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE4_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE5_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE6_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE7_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE8_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE9_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE10_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE1_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE2_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE3_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE4_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE5_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE6_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE7_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE8_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE9_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE10_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE1_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE2_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE3_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE4_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE5_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE6_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE7_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE8_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE9_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE10_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE1_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE2_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE3_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE4_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE5_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE6_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE7_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE8_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE9_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE10_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [msp].[RESOURCES] SET [PROJ_ID] = @PROJ_ID, [RES_UID] = @RES_UID, [RES_GU"& _
                "ID] = @RES_GUID, [RES_ID] = @RES_ID, [RES_NAME] = @RES_NAME, [RES_RTYPE] = @RES_"& _
                "RTYPE, [change_flag] = @change_flag, [RES_CODE] = @RES_CODE, [RES_OUTLINECODE1_G"& _
                "UID] = @RES_OUTLINECODE1_GUID, [RES_OUTLINECODE2_GUID] = @RES_OUTLINECODE2_GUID,"& _
                " [RES_OUTLINECODE3_GUID] = @RES_OUTLINECODE3_GUID, [RES_OUTLINECODE4_GUID] = @RE"& _
                "S_OUTLINECODE4_GUID, [RES_OUTLINECODE5_GUID] = @RES_OUTLINECODE5_GUID, [RES_OUTL"& _
                "INECODE6_GUID] = @RES_OUTLINECODE6_GUID, [RES_OUTLINECODE7_GUID] = @RES_OUTLINEC"& _
                "ODE7_GUID, [RES_OUTLINECODE8_GUID] = @RES_OUTLINECODE8_GUID, [RES_OUTLINECODE9_G"& _
                "UID] = @RES_OUTLINECODE9_GUID, [RES_OUTLINECODE10_GUID] = @RES_OUTLINECODE10_GUI"& _
                "D, [RES_STANDARD_RATE] = @RES_STANDARD_RATE, [RES_OVERTIME_RATE] = @RES_OVERTIME"& _
                "_RATE, [RES_COST_PER_USE] = @RES_COST_PER_USE, [RES_EMAIL_ADDRESS] = @RES_EMAIL_"& _
                "ADDRESS, [RES_MATERIAL_LABEL] = @RES_MATERIAL_LABEL, [RES_GROUP] = @RES_GROUP, ["& _
                "RES_MAX_UNITS] = @RES_MAX_UNITS, [RES_BOOKING_TYPE] = @RES_BOOKING_TYPE, [RES_CA"& _
                "NLEVEL] = @RES_CANLEVEL, [RES_HYPERLINK] = @RES_HYPERLINK, [RES_HYPERLINK_HREF] "& _
                "= @RES_HYPERLINK_HREF, [RES_NTACCOUNT] = @RES_NTACCOUNT, [RES_IS_GENERIC] = @RES"& _
                "_IS_GENERIC, [RES_IS_TEAM] = @RES_IS_TEAM, [RES_BASE_CALENDAR] = @RES_BASE_CALEN"& _
                "DAR, [RES_COST_CENTER] = @RES_COST_CENTER, [RES_WORK] = @RES_WORK, [RES_ACT_WORK"& _
                "] = @RES_ACT_WORK, [RES_REM_WORK] = @RES_REM_WORK, [RES_ACT_COST] = @RES_ACT_COS"& _
                "T, [RES_ACT_OVERTIME_COST] = @RES_ACT_OVERTIME_COST, [RES_ACT_OVERTIME_WORK] = @"& _
                "RES_ACT_OVERTIME_WORK, [RES_COST_VARIANCE] = @RES_COST_VARIANCE, [RES_WORK_VARIA"& _
                "NCE] = @RES_WORK_VARIANCE, [RES_BUDGET_COST] = @RES_BUDGET_COST, [RES_BUDGET_WOR"& _
                "K] = @RES_BUDGET_WORK, [RES_BCWP] = @RES_BCWP, [RES_BCWS] = @RES_BCWS, [RES_DUR1"& _
                "] = @RES_DUR1, [RES_DUR2] = @RES_DUR2, [RES_DUR3] = @RES_DUR3, [RES_DUR4] = @RES"& _
                "_DUR4, [RES_DUR5] = @RES_DUR5, [RES_DUR6] = @RES_DUR6, [RES_DUR7] = @RES_DUR7, ["& _
                "RES_DUR8] = @RES_DUR8, [RES_DUR9] = @RES_DUR9, [RES_DUR10] = @RES_DUR10, [RES_CO"& _
                "ST] = @RES_COST, [RES_COST1] = @RES_COST1, [RES_COST2] = @RES_COST2, [RES_COST3]"& _
                " = @RES_COST3, [RES_COST4] = @RES_COST4, [RES_COST5] = @RES_COST5, [RES_COST6] ="& _
                " @RES_COST6, [RES_COST7] = @RES_COST7, [RES_COST8] = @RES_COST8, [RES_COST9] = @"& _
                "RES_COST9, [RES_COST10] = @RES_COST10, [RES_FLAG1] = @RES_FLAG1, [RES_FLAG2] = @"& _
                "RES_FLAG2, [RES_FLAG3] = @RES_FLAG3, [RES_FLAG4] = @RES_FLAG4, [RES_FLAG5] = @RE"& _
                "S_FLAG5, [RES_FLAG6] = @RES_FLAG6, [RES_FLAG7] = @RES_FLAG7, [RES_FLAG8] = @RES_"& _
                "FLAG8, [RES_FLAG9] = @RES_FLAG9, [RES_FLAG10] = @RES_FLAG10, [RES_FLAG11] = @RES"& _
                "_FLAG11, [RES_FLAG12] = @RES_FLAG12, [RES_FLAG13] = @RES_FLAG13, [RES_FLAG14] = "& _
                "@RES_FLAG14, [RES_FLAG15] = @RES_FLAG15, [RES_FLAG16] = @RES_FLAG16, [RES_FLAG17"& _
                "] = @RES_FLAG17, [RES_FLAG18] = @RES_FLAG18, [RES_FLAG19] = @RES_FLAG19, [RES_FL"& _
                "AG20] = @RES_FLAG20, [RES_NUM1] = @RES_NUM1, [RES_NUM2] = @RES_NUM2, [RES_NUM3] "& _
                "= @RES_NUM3, [RES_NUM4] = @RES_NUM4, [RES_NUM5] = @RES_NUM5, [RES_NUM6] = @RES_N"& _
                "UM6, [RES_NUM7] = @RES_NUM7, [RES_NUM8] = @RES_NUM8, [RES_NUM9] = @RES_NUM9, [RE"& _
                "S_NUM10] = @RES_NUM10, [RES_NUM11] = @RES_NUM11, [RES_NUM12] = @RES_NUM12, [RES_"& _
                "NUM13] = @RES_NUM13, [RES_NUM14] = @RES_NUM14, [RES_NUM15] = @RES_NUM15, [RES_NU"& _
                "M16] = @RES_NUM16, [RES_NUM17] = @RES_NUM17, [RES_NUM18] = @RES_NUM18, [RES_NUM1"& _
                "9] = @RES_NUM19, [RES_NUM20] = @RES_NUM20, [RES_DATE1] = @RES_DATE1, [RES_DATE2]"& _
                " = @RES_DATE2, [RES_DATE3] = @RES_DATE3, [RES_DATE4] = @RES_DATE4, [RES_DATE5] ="& _
                " @RES_DATE5, [RES_DATE6] = @RES_DATE6, [RES_DATE7] = @RES_DATE7, [RES_DATE8] = @"& _
                "RES_DATE8, [RES_DATE9] = @RES_DATE9, [RES_DATE10] = @RES_DATE10, [RES_TEXT1] = @"& _
                "RES_TEXT1, [RES_TEXT2] = @RES_TEXT2, [RES_TEXT3] = @RES_TEXT3, [RES_TEXT4] = @RE"& _
                "S_TEXT4, [RES_TEXT5] = @RES_TEXT5, [RES_TEXT6] = @RES_TEXT6, [RES_TEXT7] = @RES_"& _
                "TEXT7, [RES_TEXT8] = @RES_TEXT8, [RES_TEXT9] = @RES_TEXT9, [RES_TEXT10] = @RES_T"& _
                "EXT10, [RES_TEXT11] = @RES_TEXT11, [RES_TEXT12] = @RES_TEXT12, [RES_TEXT13] = @R"& _
                "ES_TEXT13, [RES_TEXT14] = @RES_TEXT14, [RES_TEXT15] = @RES_TEXT15, [RES_TEXT16] "& _
                "= @RES_TEXT16, [RES_TEXT17] = @RES_TEXT17, [RES_TEXT18] = @RES_TEXT18, [RES_TEXT"& _
                "19] = @RES_TEXT19, [RES_TEXT20] = @RES_TEXT20, [RES_TEXT21] = @RES_TEXT21, [RES_"& _
                "TEXT22] = @RES_TEXT22, [RES_TEXT23] = @RES_TEXT23, [RES_TEXT24] = @RES_TEXT24, ["& _
                "RES_TEXT25] = @RES_TEXT25, [RES_TEXT26] = @RES_TEXT26, [RES_TEXT27] = @RES_TEXT2"& _
                "7, [RES_TEXT28] = @RES_TEXT28, [RES_TEXT29] = @RES_TEXT29, [RES_TEXT30] = @RES_T"& _
                "EXT30, [RES_BASE_WORK] = @RES_BASE_WORK, [RES_BASE1_WORK] = @RES_BASE1_WORK, [RE"& _
                "S_BASE2_WORK] = @RES_BASE2_WORK, [RES_BASE3_WORK] = @RES_BASE3_WORK, [RES_BASE4_"& _
                "WORK] = @RES_BASE4_WORK, [RES_BASE5_WORK] = @RES_BASE5_WORK, [RES_BASE6_WORK] = "& _
                "@RES_BASE6_WORK, [RES_BASE7_WORK] = @RES_BASE7_WORK, [RES_BASE8_WORK] = @RES_BAS"& _
                "E8_WORK, [RES_BASE9_WORK] = @RES_BASE9_WORK, [RES_BASE10_WORK] = @RES_BASE10_WOR"& _
                "K, [RES_BASE_COST] = @RES_BASE_COST, [RES_BASE1_COST] = @RES_BASE1_COST, [RES_BA"& _
                "SE2_COST] = @RES_BASE2_COST, [RES_BASE3_COST] = @RES_BASE3_COST, [RES_BASE4_COST"& _
                "] = @RES_BASE4_COST, [RES_BASE5_COST] = @RES_BASE5_COST, [RES_BASE6_COST] = @RES"& _
                "_BASE6_COST, [RES_BASE7_COST] = @RES_BASE7_COST, [RES_BASE8_COST] = @RES_BASE8_C"& _
                "OST, [RES_BASE9_COST] = @RES_BASE9_COST, [RES_BASE10_COST] = @RES_BASE10_COST, ["& _
                "RES_BASE_BUDGET_WORK] = @RES_BASE_BUDGET_WORK, [RES_BASE1_BUDGET_WORK] = @RES_BA"& _
                "SE1_BUDGET_WORK, [RES_BASE2_BUDGET_WORK] = @RES_BASE2_BUDGET_WORK, [RES_BASE3_BU"& _
                "DGET_WORK] = @RES_BASE3_BUDGET_WORK, [RES_BASE4_BUDGET_WORK] = @RES_BASE4_BUDGET"& _
                "_WORK, [RES_BASE5_BUDGET_WORK] = @RES_BASE5_BUDGET_WORK, [RES_BASE6_BUDGET_WORK]"& _
                " = @RES_BASE6_BUDGET_WORK, [RES_BASE7_BUDGET_WORK] = @RES_BASE7_BUDGET_WORK, [RE"& _
                "S_BASE8_BUDGET_WORK] = @RES_BASE8_BUDGET_WORK, [RES_BASE9_BUDGET_WORK] = @RES_BA"& _
                "SE9_BUDGET_WORK, [RES_BASE10_BUDGET_WORK] = @RES_BASE10_BUDGET_WORK, [RES_BASE_B"& _
                "UDGET_COST] = @RES_BASE_BUDGET_COST, [RES_BASE1_BUDGET_COST] = @RES_BASE1_BUDGET"& _
                "_COST, [RES_BASE2_BUDGET_COST] = @RES_BASE2_BUDGET_COST, [RES_BASE3_BUDGET_COST]"& _
                " = @RES_BASE3_BUDGET_COST, [RES_BASE4_BUDGET_COST] = @RES_BASE4_BUDGET_COST, [RE"& _
                "S_BASE5_BUDGET_COST] = @RES_BASE5_BUDGET_COST, [RES_BASE6_BUDGET_COST] = @RES_BA"& _
                "SE6_BUDGET_COST, [RES_BASE7_BUDGET_COST] = @RES_BASE7_BUDGET_COST, [RES_BASE8_BU"& _
                "DGET_COST] = @RES_BASE8_BUDGET_COST, [RES_BASE9_BUDGET_COST] = @RES_BASE9_BUDGET"& _
                "_COST, [RES_BASE10_BUDGET_COST] = @RES_BASE10_BUDGET_COST WHERE (((@IsNull_PROJ_"& _
                "ID = 1 AND [PROJ_ID] IS NULL) OR ([PROJ_ID] = @Original_PROJ_ID)) AND ((@IsNull_"& _
                "RES_UID = 1 AND [RES_UID] IS NULL) OR ([RES_UID] = @Original_RES_UID)) AND ([RES"& _
                "_GUID] = @Original_RES_GUID) AND ((@IsNull_RES_ID = 1 AND [RES_ID] IS NULL) OR ("& _
                "[RES_ID] = @Original_RES_ID)) AND ((@IsNull_RES_NAME = 1 AND [RES_NAME] IS NULL)"& _
                " OR ([RES_NAME] = @Original_RES_NAME)) AND ((@IsNull_RES_RTYPE = 1 AND [RES_RTYP"& _
                "E] IS NULL) OR ([RES_RTYPE] = @Original_RES_RTYPE)) AND ((@IsNull_change_flag = "& _
                "1 AND [change_flag] IS NULL) OR ([change_flag] = @Original_change_flag)) AND ((@"& _
                "IsNull_RES_CODE = 1 AND [RES_CODE] IS NULL) OR ([RES_CODE] = @Original_RES_CODE)"& _
                ") AND ((@IsNull_RES_OUTLINECODE1_GUID = 1 AND [RES_OUTLINECODE1_GUID] IS NULL) O"& _
                "R ([RES_OUTLINECODE1_GUID] = @Original_RES_OUTLINECODE1_GUID)) AND ((@IsNull_RES"& _
                "_OUTLINECODE2_GUID = 1 AND [RES_OUTLINECODE2_GUID] IS NULL) OR ([RES_OUTLINECODE"& _
                "2_GUID] = @Original_RES_OUTLINECODE2_GUID)) AND ((@IsNull_RES_OUTLINECODE3_GUID "& _
                "= 1 AND [RES_OUTLINECODE3_GUID] IS NULL) OR ([RES_OUTLINECODE3_GUID] = @Original"& _
                "_RES_OUTLINECODE3_GUID)) AND ((@IsNull_RES_OUTLINECODE4_GUID = 1 AND [RES_OUTLIN"& _
                "ECODE4_GUID] IS NULL) OR ([RES_OUTLINECODE4_GUID] = @Original_RES_OUTLINECODE4_G"& _
                "UID)) AND ((@IsNull_RES_OUTLINECODE5_GUID = 1 AND [RES_OUTLINECODE5_GUID] IS NUL"& _
                "L) OR ([RES_OUTLINECODE5_GUID] = @Original_RES_OUTLINECODE5_GUID)) AND ((@IsNull"& _
                "_RES_OUTLINECODE6_GUID = 1 AND [RES_OUTLINECODE6_GUID] IS NULL) OR ([RES_OUTLINE"& _
                "CODE6_GUID] = @Original_RES_OUTLINECODE6_GUID)) AND ((@IsNull_RES_OUTLINECODE7_G"& _
                "UID = 1 AND [RES_OUTLINECODE7_GUID] IS NULL) OR ([RES_OUTLINECODE7_GUID] = @Orig"& _
                "inal_RES_OUTLINECODE7_GUID)) AND ((@IsNull_RES_OUTLINECODE8_GUID = 1 AND [RES_OU"& _
                "TLINECODE8_GUID] IS NULL) OR ([RES_OUTLINECODE8_GUID] = @Original_RES_OUTLINECOD"& _
                "E8_GUID)) AND ((@IsNull_RES_OUTLINECODE9_GUID = 1 AND [RES_OUTLINECODE9_GUID] IS"& _
                " NULL) OR ([RES_OUTLINECODE9_GUID] = @Original_RES_OUTLINECODE9_GUID)) AND ((@Is"& _
                "Null_RES_OUTLINECODE10_GUID = 1 AND [RES_OUTLINECODE10_GUID] IS NULL) OR ([RES_O"& _
                "UTLINECODE10_GUID] = @Original_RES_OUTLINECODE10_GUID)) AND ([RES_STANDARD_RATE]"& _
                " = @Original_RES_STANDARD_RATE) AND ([RES_OVERTIME_RATE] = @Original_RES_OVERTIM"& _
                "E_RATE) AND ([RES_COST_PER_USE] = @Original_RES_COST_PER_USE) AND ((@IsNull_RES_"& _
                "EMAIL_ADDRESS = 1 AND [RES_EMAIL_ADDRESS] IS NULL) OR ([RES_EMAIL_ADDRESS] = @Or"& _
                "iginal_RES_EMAIL_ADDRESS)) AND ((@IsNull_RES_MATERIAL_LABEL = 1 AND [RES_MATERIA"& _
                "L_LABEL] IS NULL) OR ([RES_MATERIAL_LABEL] = @Original_RES_MATERIAL_LABEL)) AND "& _
                "((@IsNull_RES_GROUP = 1 AND [RES_GROUP] IS NULL) OR ([RES_GROUP] = @Original_RES"& _
                "_GROUP)) AND ([RES_MAX_UNITS] = @Original_RES_MAX_UNITS) AND ((@IsNull_RES_BOOKI"& _
                "NG_TYPE = 1 AND [RES_BOOKING_TYPE] IS NULL) OR ([RES_BOOKING_TYPE] = @Original_R"& _
                "ES_BOOKING_TYPE)) AND ([RES_CANLEVEL] = @Original_RES_CANLEVEL) AND ((@IsNull_RE"& _
                "S_HYPERLINK = 1 AND [RES_HYPERLINK] IS NULL) OR ([RES_HYPERLINK] = @Original_RES"& _
                "_HYPERLINK)) AND ((@IsNull_RES_HYPERLINK_HREF = 1 AND [RES_HYPERLINK_HREF] IS NU"& _
                "LL) OR ([RES_HYPERLINK_HREF] = @Original_RES_HYPERLINK_HREF)) AND ((@IsNull_RES_"& _
                "NTACCOUNT = 1 AND [RES_NTACCOUNT] IS NULL) OR ([RES_NTACCOUNT] = @Original_RES_N"& _
                "TACCOUNT)) AND ([RES_IS_GENERIC] = @Original_RES_IS_GENERIC) AND ([RES_IS_TEAM] "& _
                "= @Original_RES_IS_TEAM) AND ((@IsNull_RES_BASE_CALENDAR = 1 AND [RES_BASE_CALEN"& _
                "DAR] IS NULL) OR ([RES_BASE_CALENDAR] = @Original_RES_BASE_CALENDAR)) AND ((@IsN"& _
                "ull_RES_COST_CENTER = 1 AND [RES_COST_CENTER] IS NULL) OR ([RES_COST_CENTER] = @"& _
                "Original_RES_COST_CENTER)) AND ((@IsNull_RES_WORK = 1 AND [RES_WORK] IS NULL) OR"& _
                " ([RES_WORK] = @Original_RES_WORK)) AND ((@IsNull_RES_ACT_WORK = 1 AND [RES_ACT_"& _
                "WORK] IS NULL) OR ([RES_ACT_WORK] = @Original_RES_ACT_WORK)) AND ((@IsNull_RES_R"& _
                "EM_WORK = 1 AND [RES_REM_WORK] IS NULL) OR ([RES_REM_WORK] = @Original_RES_REM_W"& _
                "ORK)) AND ((@IsNull_RES_ACT_COST = 1 AND [RES_ACT_COST] IS NULL) OR ([RES_ACT_CO"& _
                "ST] = @Original_RES_ACT_COST)) AND ((@IsNull_RES_ACT_OVERTIME_COST = 1 AND [RES_"& _
                "ACT_OVERTIME_COST] IS NULL) OR ([RES_ACT_OVERTIME_COST] = @Original_RES_ACT_OVER"& _
                "TIME_COST)) AND ((@IsNull_RES_ACT_OVERTIME_WORK = 1 AND [RES_ACT_OVERTIME_WORK] "& _
                "IS NULL) OR ([RES_ACT_OVERTIME_WORK] = @Original_RES_ACT_OVERTIME_WORK)) AND ((@"& _
                "IsNull_RES_COST_VARIANCE = 1 AND [RES_COST_VARIANCE] IS NULL) OR ([RES_COST_VARI"& _
                "ANCE] = @Original_RES_COST_VARIANCE)) AND ((@IsNull_RES_WORK_VARIANCE = 1 AND [R"& _
                "ES_WORK_VARIANCE] IS NULL) OR ([RES_WORK_VARIANCE] = @Original_RES_WORK_VARIANCE"& _
                ")) AND ((@IsNull_RES_BUDGET_COST = 1 AND [RES_BUDGET_COST] IS NULL) OR ([RES_BUD"& _
                "GET_COST] = @Original_RES_BUDGET_COST)) AND ((@IsNull_RES_BUDGET_WORK = 1 AND [R"& _
                "ES_BUDGET_WORK] IS NULL) OR ([RES_BUDGET_WORK] = @Original_RES_BUDGET_WORK)) AND"& _
                " ((@IsNull_RES_BCWP = 1 AND [RES_BCWP] IS NULL) OR ([RES_BCWP] = @Original_RES_B"& _
                "CWP)) AND ((@IsNull_RES_BCWS = 1 AND [RES_BCWS] IS NULL) OR ([RES_BCWS] = @Origi"& _
                "nal_RES_BCWS)) AND ((@IsNull_RES_DUR1 = 1 AND [RES_DUR1] IS NULL) OR ([RES_DUR1]"& _
                " = @Original_RES_DUR1)) AND ((@IsNull_RES_DUR2 = 1 AND [RES_DUR2] IS NULL) OR (["& _
                "RES_DUR2] = @Original_RES_DUR2)) AND ((@IsNull_RES_DUR3 = 1 AND [RES_DUR3] IS NU"& _
                "LL) OR ([RES_DUR3] = @Original_RES_DUR3)) AND ((@IsNull_RES_DUR4 = 1 AND [RES_DU"& _
                "R4] IS NULL) OR ([RES_DUR4] = @Original_RES_DUR4)) AND ((@IsNull_RES_DUR5 = 1 AN"& _
                "D [RES_DUR5] IS NULL) OR ([RES_DUR5] = @Original_RES_DUR5)) AND ((@IsNull_RES_DU"& _
                "R6 = 1 AND [RES_DUR6] IS NULL) OR ([RES_DUR6] = @Original_RES_DUR6)) AND ((@IsNu"& _
                "ll_RES_DUR7 = 1 AND [RES_DUR7] IS NULL) OR ([RES_DUR7] = @Original_RES_DUR7)) AN"& _
                "D ((@IsNull_RES_DUR8 = 1 AND [RES_DUR8] IS NULL) OR ([RES_DUR8] = @Original_RES_"& _
                "DUR8)) AND ((@IsNull_RES_DUR9 = 1 AND [RES_DUR9] IS NULL) OR ([RES_DUR9] = @Orig"& _
                "inal_RES_DUR9)) AND ((@IsNull_RES_DUR10 = 1 AND [RES_DUR10] IS NULL) OR ([RES_DU"& _
                "R10] = @Original_RES_DUR10)) AND ((@IsNull_RES_COST = 1 AND [RES_COST] IS NULL) "& _
                "OR ([RES_COST] = @Original_RES_COST)) AND ((@IsNull_RES_COST1 = 1 AND [RES_COST1"& _
                "] IS NULL) OR ([RES_COST1] = @Original_RES_COST1)) AND ((@IsNull_RES_COST2 = 1 A"& _
                "ND [RES_COST2] IS NULL) OR ([RES_COST2] = @Original_RES_COST2)) AND ((@IsNull_RE"& _
                "S_COST3 = 1 AND [RES_COST3] IS NULL) OR ([RES_COST3] = @Original_RES_COST3)) AND"& _
                " ((@IsNull_RES_COST4 = 1 AND [RES_COST4] IS NULL) OR ([RES_COST4] = @Original_RE"& _
                "S_COST4)) AND ((@IsNull_RES_COST5 = 1 AND [RES_COST5] IS NULL) OR ([RES_COST5] ="& _
                " @Original_RES_COST5)) AND ((@IsNull_RES_COST6 = 1 AND [RES_COST6] IS NULL) OR ("& _
                "[RES_COST6] = @Original_RES_COST6)) AND ((@IsNull_RES_COST7 = 1 AND [RES_COST7] "& _
                "IS NULL) OR ([RES_COST7] = @Original_RES_COST7)) AND ((@IsNull_RES_COST8 = 1 AND"& _
                " [RES_COST8] IS NULL) OR ([RES_COST8] = @Original_RES_COST8)) AND ((@IsNull_RES_"& _
                "COST9 = 1 AND [RES_COST9] IS NULL) OR ([RES_COST9] = @Original_RES_COST9)) AND ("& _
                "(@IsNull_RES_COST10 = 1 AND [RES_COST10] IS NULL) OR ([RES_COST10] = @Original_R"& _
                "ES_COST10)) AND ((@IsNull_RES_FLAG1 = 1 AND [RES_FLAG1] IS NULL) OR ([RES_FLAG1]"& _
                " = @Original_RES_FLAG1)) AND ((@IsNull_RES_FLAG2 = 1 AND [RES_FLAG2] IS NULL) OR"& _
                " ([RES_FLAG2] = @Original_RES_FLAG2)) AND ((@IsNull_RES_FLAG3 = 1 AND [RES_FLAG3"& _
                "] IS NULL) OR ([RES_FLAG3] = @Original_RES_FLAG3)) AND ((@IsNull_RES_FLAG4 = 1 A"& _
                "ND [RES_FLAG4] IS NULL) OR ([RES_FLAG4] = @Original_RES_FLAG4)) AND ((@IsNull_RE"& _
                "S_FLAG5 = 1 AND [RES_FLAG5] IS NULL) OR ([RES_FLAG5] = @Original_RES_FLAG5)) AND"& _
                " ((@IsNull_RES_FLAG6 = 1 AND [RES_FLAG6] IS NULL) OR ([RES_FLAG6] = @Original_RE"& _
                "S_FLAG6)) AND ((@IsNull_RES_FLAG7 = 1 AND [RES_FLAG7] IS NULL) OR ([RES_FLAG7] ="& _
                " @Original_RES_FLAG7)) AND ((@IsNull_RES_FLAG8 = 1 AND [RES_FLAG8] IS NULL) OR ("& _
                "[RES_FLAG8] = @Original_RES_FLAG8)) AND ((@IsNull_RES_FLAG9 = 1 AND [RES_FLAG9] "& _
                "IS NULL) OR ([RES_FLAG9] = @Original_RES_FLAG9)) AND ((@IsNull_RES_FLAG10 = 1 AN"& _
                "D [RES_FLAG10] IS NULL) OR ([RES_FLAG10] = @Original_RES_FLAG10)) AND ((@IsNull_"& _
                "RES_FLAG11 = 1 AND [RES_FLAG11] IS NULL) OR ([RES_FLAG11] = @Original_RES_FLAG11"& _
                ")) AND ((@IsNull_RES_FLAG12 = 1 AND [RES_FLAG12] IS NULL) OR ([RES_FLAG12] = @Or"& _
                "iginal_RES_FLAG12)) AND ((@IsNull_RES_FLAG13 = 1 AND [RES_FLAG13] IS NULL) OR (["& _
                "RES_FLAG13] = @Original_RES_FLAG13)) AND ((@IsNull_RES_FLAG14 = 1 AND [RES_FLAG1"& _
                "4] IS NULL) OR ([RES_FLAG14] = @Original_RES_FLAG14)) AND ((@IsNull_RES_FLAG15 ="& _
                " 1 AND [RES_FLAG15] IS NULL) OR ([RES_FLAG15] = @Original_RES_FLAG15)) AND ((@Is"& _
                "Null_RES_FLAG16 = 1 AND [RES_FLAG16] IS NULL) OR ([RES_FLAG16] = @Original_RES_F"& _
                "LAG16)) AND ((@IsNull_RES_FLAG17 = 1 AND [RES_FLAG17] IS NULL) OR ([RES_FLAG17] "& _
                "= @Original_RES_FLAG17)) AND ((@IsNull_RES_FLAG18 = 1 AND [RES_FLAG18] IS NULL) "& _
                "OR ([RES_FLAG18] = @Original_RES_FLAG18)) AND ((@IsNull_RES_FLAG19 = 1 AND [RES_"& _
                "FLAG19] IS NULL) OR ([RES_FLAG19] = @Original_RES_FLAG19)) AND ((@IsNull_RES_FLA"& _
                "G20 = 1 AND [RES_FLAG20] IS NULL) OR ([RES_FLAG20] = @Original_RES_FLAG20)) AND "& _
                "((@IsNull_RES_NUM1 = 1 AND [RES_NUM1] IS NULL) OR ([RES_NUM1] = @Original_RES_NU"& _
                "M1)) AND ((@IsNull_RES_NUM2 = 1 AND [RES_NUM2] IS NULL) OR ([RES_NUM2] = @Origin"& _
                "al_RES_NUM2)) AND ((@IsNull_RES_NUM3 = 1 AND [RES_NUM3] IS NULL) OR ([RES_NUM3] "& _
                "= @Original_RES_NUM3)) AND ((@IsNull_RES_NUM4 = 1 AND [RES_NUM4] IS NULL) OR ([R"& _
                "ES_NUM4] = @Original_RES_NUM4)) AND ((@IsNull_RES_NUM5 = 1 AND [RES_NUM5] IS NUL"& _
                "L) OR ([RES_NUM5] = @Original_RES_NUM5)) AND ((@IsNull_RES_NUM6 = 1 AND [RES_NUM"& _
                "6] IS NULL) OR ([RES_NUM6] = @Original_RES_NUM6)) AND ((@IsNull_RES_NUM7 = 1 AND"& _
                " [RES_NUM7] IS NULL) OR ([RES_NUM7] = @Original_RES_NUM7)) AND ((@IsNull_RES_NUM"& _
                "8 = 1 AND [RES_NUM8] IS NULL) OR ([RES_NUM8] = @Original_RES_NUM8)) AND ((@IsNul"& _
                "l_RES_NUM9 = 1 AND [RES_NUM9] IS NULL) OR ([RES_NUM9] = @Original_RES_NUM9)) AND"& _
                " ((@IsNull_RES_NUM10 = 1 AND [RES_NUM10] IS NULL) OR ([RES_NUM10] = @Original_RE"& _
                "S_NUM10)) AND ((@IsNull_RES_NUM11 = 1 AND [RES_NUM11] IS NULL) OR ([RES_NUM11] ="& _
                " @Original_RES_NUM11)) AND ((@IsNull_RES_NUM12 = 1 AND [RES_NUM12] IS NULL) OR ("& _
                "[RES_NUM12] = @Original_RES_NUM12)) AND ((@IsNull_RES_NUM13 = 1 AND [RES_NUM13] "& _
                "IS NULL) OR ([RES_NUM13] = @Original_RES_NUM13)) AND ((@IsNull_RES_NUM14 = 1 AND"& _
                " [RES_NUM14] IS NULL) OR ([RES_NUM14] = @Original_RES_NUM14)) AND ((@IsNull_RES_"& _
                "NUM15 = 1 AND [RES_NUM15] IS NULL) OR ([RES_NUM15] = @Original_RES_NUM15)) AND ("& _
                "(@IsNull_RES_NUM16 = 1 AND [RES_NUM16] IS NULL) OR ([RES_NUM16] = @Original_RES_"& _
                "NUM16)) AND ((@IsNull_RES_NUM17 = 1 AND [RES_NUM17] IS NULL) OR ([RES_NUM17] = @"& _
                "Original_RES_NUM17)) AND ((@IsNull_RES_NUM18 = 1 AND [RES_NUM18] IS NULL) OR ([R"& _
                "ES_NUM18] = @Original_RES_NUM18)) AND ((@IsNull_RES_NUM19 = 1 AND [RES_NUM19] IS"& _
                " NULL) OR ([RES_NUM19] = @Original_RES_NUM19)) AND ((@IsNull_RES_NUM20 = 1 AND ["& _
                "RES_NUM20] IS NULL) OR ([RES_NUM20] = @Original_RES_NUM20)) AND ((@IsNull_RES_DA"& _
                "TE1 = 1 AND [RES_DATE1] IS NULL) OR ([RES_DATE1] = @Original_RES_DATE1)) AND ((@"& _
                "IsNull_RES_DATE2 = 1 AND [RES_DATE2] IS NULL) OR ([RES_DATE2] = @Original_RES_DA"& _
                "TE2)) AND ((@IsNull_RES_DATE3 = 1 AND [RES_DATE3] IS NULL) OR ([RES_DATE3] = @Or"& _
                "iginal_RES_DATE3)) AND ((@IsNull_RES_DATE4 = 1 AND [RES_DATE4] IS NULL) OR ([RES"& _
                "_DATE4] = @Original_RES_DATE4)) AND ((@IsNull_RES_DATE5 = 1 AND [RES_DATE5] IS N"& _
                "ULL) OR ([RES_DATE5] = @Original_RES_DATE5)) AND ((@IsNull_RES_DATE6 = 1 AND [RE"& _
                "S_DATE6] IS NULL) OR ([RES_DATE6] = @Original_RES_DATE6)) AND ((@IsNull_RES_DATE"& _
                "7 = 1 AND [RES_DATE7] IS NULL) OR ([RES_DATE7] = @Original_RES_DATE7)) AND ((@Is"& _
                "Null_RES_DATE8 = 1 AND [RES_DATE8] IS NULL) OR ([RES_DATE8] = @Original_RES_DATE"& _
                "8)) AND ((@IsNull_RES_DATE9 = 1 AND [RES_DATE9] IS NULL) OR ([RES_DATE9] = @Orig"& _
                "inal_RES_DATE9)) AND ((@IsNull_RES_DATE10 = 1 AND [RES_DATE10] IS NULL) OR ([RES"& _
                "_DATE10] = @Original_RES_DATE10)) AND ((@IsNull_RES_TEXT1 = 1 AND [RES_TEXT1] IS"& _
                " NULL) OR ([RES_TEXT1] = @Original_RES_TEXT1)) AND ((@IsNull_RES_TEXT2 = 1 AND ["& _
                "RES_TEXT2] IS NULL) OR ([RES_TEXT2] = @Original_RES_TEXT2)) AND ((@IsNull_RES_TE"& _
                "XT3 = 1 AND [RES_TEXT3] IS NULL) OR ([RES_TEXT3] = @Original_RES_TEXT3)) AND ((@"& _
                "IsNull_RES_TEXT4 = 1 AND [RES_TEXT4] IS NULL) OR ([RES_TEXT4] = @Original_RES_TE"& _
                "XT4)) AND ((@IsNull_RES_TEXT5 = 1 AND [RES_TEXT5] IS NULL) OR ([RES_TEXT5] = @Or"& _
                "iginal_RES_TEXT5)) AND ((@IsNull_RES_TEXT6 = 1 AND [RES_TEXT6] IS NULL) OR ([RES"& _
                "_TEXT6] = @Original_RES_TEXT6)) AND ((@IsNull_RES_TEXT7 = 1 AND [RES_TEXT7] IS N"& _
                "ULL) OR ([RES_TEXT7] = @Original_RES_TEXT7)) AND ((@IsNull_RES_TEXT8 = 1 AND [RE"& _
                "S_TEXT8] IS NULL) OR ([RES_TEXT8] = @Original_RES_TEXT8)) AND ((@IsNull_RES_TEXT"& _
                "9 = 1 AND [RES_TEXT9] IS NULL) OR ([RES_TEXT9] = @Original_RES_TEXT9)) AND ((@Is"& _
                "Null_RES_TEXT10 = 1 AND [RES_TEXT10] IS NULL) OR ([RES_TEXT10] = @Original_RES_T"& _
                "EXT10)) AND ((@IsNull_RES_TEXT11 = 1 AND [RES_TEXT11] IS NULL) OR ([RES_TEXT11] "& _
                "= @Original_RES_TEXT11)) AND ((@IsNull_RES_TEXT12 = 1 AND [RES_TEXT12] IS NULL) "& _
                "OR ([RES_TEXT12] = @Original_RES_TEXT12)) AND ((@IsNull_RES_TEXT13 = 1 AND [RES_"& _
                "TEXT13] IS NULL) OR ([RES_TEXT13] = @Original_RES_TEXT13)) AND ((@IsNull_RES_TEX"& _
                "T14 = 1 AND [RES_TEXT14] IS NULL) OR ([RES_TEXT14] = @Original_RES_TEXT14)) AND "& _
                "((@IsNull_RES_TEXT15 = 1 AND [RES_TEXT15] IS NULL) OR ([RES_TEXT15] = @Original_"& _
                "RES_TEXT15)) AND ((@IsNull_RES_TEXT16 = 1 AND [RES_TEXT16] IS NULL) OR ([RES_TEX"& _
                "T16] = @Original_RES_TEXT16)) AND ((@IsNull_RES_TEXT17 = 1 AND [RES_TEXT17] IS N"& _
                "ULL) OR ([RES_TEXT17] = @Original_RES_TEXT17)) AND ((@IsNull_RES_TEXT18 = 1 AND "& _
                "[RES_TEXT18] IS NULL) OR ([RES_TEXT18] = @Original_RES_TEXT18)) AND ((@IsNull_RE"& _
                "S_TEXT19 = 1 AND [RES_TEXT19] IS NULL) OR ([RES_TEXT19] = @Original_RES_TEXT19))"& _
                " AND ((@IsNull_RES_TEXT20 = 1 AND [RES_TEXT20] IS NULL) OR ([RES_TEXT20] = @Orig"& _
                "inal_RES_TEXT20)) AND ((@IsNull_RES_TEXT21 = 1 AND [RES_TEXT21] IS NULL) OR ([RE"& _
                "S_TEXT21] = @Original_RES_TEXT21)) AND ((@IsNull_RES_TEXT22 = 1 AND [RES_TEXT22]"& _
                " IS NULL) OR ([RES_TEXT22] = @Original_RES_TEXT22)) AND ((@IsNull_RES_TEXT23 = 1"& _
                " AND [RES_TEXT23] IS NULL) OR ([RES_TEXT23] = @Original_RES_TEXT23)) AND ((@IsNu"& _
                "ll_RES_TEXT24 = 1 AND [RES_TEXT24] IS NULL) OR ([RES_TEXT24] = @Original_RES_TEX"& _
                "T24)) AND ((@IsNull_RES_TEXT25 = 1 AND [RES_TEXT25] IS NULL) OR ([RES_TEXT25] = "& _
                "@Original_RES_TEXT25)) AND ((@IsNull_RES_TEXT26 = 1 AND [RES_TEXT26] IS NULL) OR"& _
                " ([RES_TEXT26] = @Original_RES_TEXT26)) AND ((@IsNull_RES_TEXT27 = 1 AND [RES_TE"& _
                "XT27] IS NULL) OR ([RES_TEXT27] = @Original_RES_TEXT27)) AND ((@IsNull_RES_TEXT2"& _
                "8 = 1 AND [RES_TEXT28] IS NULL) OR ([RES_TEXT28] = @Original_RES_TEXT28)) AND (("& _
                "@IsNull_RES_TEXT29 = 1 AND [RES_TEXT29] IS NULL) OR ([RES_TEXT29] = @Original_RE"& _
                "S_TEXT29)) AND ((@IsNull_RES_TEXT30 = 1 AND [RES_TEXT30] IS NULL) OR ([RES_TEXT3"& _
                "0] = @Original_RES_TEXT30)) AND ((@IsNull_RES_BASE_WORK = 1 AND [RES_BASE_WORK] "& _
                "IS NULL) OR ([RES_BASE_WORK] = @Original_RES_BASE_WORK)) AND ((@IsNull_RES_BASE1"& _
                "_WORK = 1 AND [RES_BASE1_WORK] IS NULL) OR ([RES_BASE1_WORK] = @Original_RES_BAS"& _
                "E1_WORK)) AND ((@IsNull_RES_BASE2_WORK = 1 AND [RES_BASE2_WORK] IS NULL) OR ([RE"& _
                "S_BASE2_WORK] = @Original_RES_BASE2_WORK)) AND ((@IsNull_RES_BASE3_WORK = 1 AND "& _
                "[RES_BASE3_WORK] IS NULL) OR ([RES_BASE3_WORK] = @Original_RES_BASE3_WORK)) AND "& _
                "((@IsNull_RES_BASE4_WORK = 1 AND [RES_BASE4_WORK] IS NULL) OR ([RES_BASE4_WORK] "& _
                "= @Original_RES_BASE4_WORK)) AND ((@IsNull_RES_BASE5_WORK = 1 AND [RES_BASE5_WOR"& _
                "K] IS NULL) OR ([RES_BASE5_WORK] = @Original_RES_BASE5_WORK)) AND ((@IsNull_RES_"& _
                "BASE6_WORK = 1 AND [RES_BASE6_WORK] IS NULL) OR ([RES_BASE6_WORK] = @Original_RE"& _
                "S_BASE6_WORK)) AND ((@IsNull_RES_BASE7_WORK = 1 AND [RES_BASE7_WORK] IS NULL) OR"& _
                " ([RES_BASE7_WORK] = @Original_RES_BASE7_WORK)) AND ((@IsNull_RES_BASE8_WORK = 1"& _
                " AND [RES_BASE8_WORK] IS NULL) OR ([RES_BASE8_WORK] = @Original_RES_BASE8_WORK))"& _
                " AND ((@IsNull_RES_BASE9_WORK = 1 AND [RES_BASE9_WORK] IS NULL) OR ([RES_BASE9_W"& _
                "ORK] = @Original_RES_BASE9_WORK)) AND ((@IsNull_RES_BASE10_WORK = 1 AND [RES_BAS"& _
                "E10_WORK] IS NULL) OR ([RES_BASE10_WORK] = @Original_RES_BASE10_WORK)) AND ((@Is"& _
                "Null_RES_BASE_COST = 1 AND [RES_BASE_COST] IS NULL) OR ([RES_BASE_COST] = @Origi"& _
                "nal_RES_BASE_COST)) AND ((@IsNull_RES_BASE1_COST = 1 AND [RES_BASE1_COST] IS NUL"& _
                "L) OR ([RES_BASE1_COST] = @Original_RES_BASE1_COST)) AND ((@IsNull_RES_BASE2_COS"& _
                "T = 1 AND [RES_BASE2_COST] IS NULL) OR ([RES_BASE2_COST] = @Original_RES_BASE2_C"& _
                "OST)) AND ((@IsNull_RES_BASE3_COST = 1 AND [RES_BASE3_COST] IS NULL) OR ([RES_BA"& _
                "SE3_COST] = @Original_RES_BASE3_COST)) AND ((@IsNull_RES_BASE4_COST = 1 AND [RES"& _
                "_BASE4_COST] IS NULL) OR ([RES_BASE4_COST] = @Original_RES_BASE4_COST)) AND ((@I"& _
                "sNull_RES_BASE5_COST = 1 AND [RES_BASE5_COST] IS NULL) OR ([RES_BASE5_COST] = @O"& _
                "riginal_RES_BASE5_COST)) AND ((@IsNull_RES_BASE6_COST = 1 AND [RES_BASE6_COST] I"& _
                "S NULL) OR ([RES_BASE6_COST] = @Original_RES_BASE6_COST)) AND ((@IsNull_RES_BASE"& _
                "7_COST = 1 AND [RES_BASE7_COST] IS NULL) OR ([RES_BASE7_COST] = @Original_RES_BA"& _
                "SE7_COST)) AND ((@IsNull_RES_BASE8_COST = 1 AND [RES_BASE8_COST] IS NULL) OR ([R"& _
                "ES_BASE8_COST] = @Original_RES_BASE8_COST)) AND ((@IsNull_RES_BASE9_COST = 1 AND"& _
                " [RES_BASE9_COST] IS NULL) OR ([RES_BASE9_COST] = @Original_RES_BASE9_COST)) AND"& _
                " ((@IsNull_RES_BASE10_COST = 1 AND [RES_BASE10_COST] IS NULL) OR ([RES_BASE10_CO"& _
                "ST] = @Original_RES_BASE10_COST)) AND ((@IsNull_RES_BASE_BUDGET_WORK = 1 AND [RE"& _
                "S_BASE_BUDGET_WORK] IS NULL) OR ([RES_BASE_BUDGET_WORK] = @Original_RES_BASE_BUD"& _
                "GET_WORK)) AND ((@IsNull_RES_BASE1_BUDGET_WORK = 1 AND [RES_BASE1_BUDGET_WORK] I"& _
                "S NULL) OR ([RES_BASE1_BUDGET_WORK] = @Original_RES_BASE1_BUDGET_WORK)) AND ((@I"& _
                "sNull_RES_BASE2_BUDGET_WORK = 1 AND [RES_BASE2_BUDGET_WORK] IS NULL) OR ([RES_BA"& _
                "SE2_BUDGET_WORK] = @Original_RES_BASE2_BUDGET_WORK)) AND ((@IsNull_RES_BASE3_BUD"& _
                "GET_WORK = 1 AND [RES_BASE3_BUDGET_WORK] IS NULL) OR ([RES_BASE3_BUDGET_WORK] = "& _
                "@Original_RES_BASE3_BUDGET_WORK)) AND ((@IsNull_RES_BASE4_BUDGET_WORK = 1 AND [R"& _
                "ES_BASE4_BUDGET_WORK] IS NULL) OR ([RES_BASE4_BUDGET_WORK] = @Original_RES_BASE4"& _
                "_BUDGET_WORK)) AND ((@IsNull_RES_BASE5_BUDGET_WORK = 1 AND [RES_BASE5_BUDGET_WOR"& _
                "K] IS NULL) OR ([RES_BASE5_BUDGET_WORK] = @Original_RES_BASE5_BUDGET_WORK)) AND "& _
                "((@IsNull_RES_BASE6_BUDGET_WORK = 1 AND [RES_BASE6_BUDGET_WORK] IS NULL) OR ([RE"& _
                "S_BASE6_BUDGET_WORK] = @Original_RES_BASE6_BUDGET_WORK)) AND ((@IsNull_RES_BASE7"& _
                "_BUDGET_WORK = 1 AND [RES_BASE7_BUDGET_WORK] IS NULL) OR ([RES_BASE7_BUDGET_WORK"& _
                "] = @Original_RES_BASE7_BUDGET_WORK)) AND ((@IsNull_RES_BASE8_BUDGET_WORK = 1 AN"& _
                "D [RES_BASE8_BUDGET_WORK] IS NULL) OR ([RES_BASE8_BUDGET_WORK] = @Original_RES_B"& _
                "ASE8_BUDGET_WORK)) AND ((@IsNull_RES_BASE9_BUDGET_WORK = 1 AND [RES_BASE9_BUDGET"& _
                "_WORK] IS NULL) OR ([RES_BASE9_BUDGET_WORK] = @Original_RES_BASE9_BUDGET_WORK)) "& _
                "AND ((@IsNull_RES_BASE10_BUDGET_WORK = 1 AND [RES_BASE10_BUDGET_WORK] IS NULL) O"& _
                "R ([RES_BASE10_BUDGET_WORK] = @Original_RES_BASE10_BUDGET_WORK)) AND ((@IsNull_R"& _
                "ES_BASE_BUDGET_COST = 1 AND [RES_BASE_BUDGET_COST] IS NULL) OR ([RES_BASE_BUDGET"& _
                "_COST] = @Original_RES_BASE_BUDGET_COST)) AND ((@IsNull_RES_BASE1_BUDGET_COST = "& _
                "1 AND [RES_BASE1_BUDGET_COST] IS NULL) OR ([RES_BASE1_BUDGET_COST] = @Original_R"& _
                "ES_BASE1_BUDGET_COST)) AND ((@IsNull_RES_BASE2_BUDGET_COST = 1 AND [RES_BASE2_BU"& _
                "DGET_COST] IS NULL) OR ([RES_BASE2_BUDGET_COST] = @Original_RES_BASE2_BUDGET_COS"& _
                "T)) AND ((@IsNull_RES_BASE3_BUDGET_COST = 1 AND [RES_BASE3_BUDGET_COST] IS NULL)"& _
                " OR ([RES_BASE3_BUDGET_COST] = @Original_RES_BASE3_BUDGET_COST)) AND ((@IsNull_R"& _
                "ES_BASE4_BUDGET_COST = 1 AND [RES_BASE4_BUDGET_COST] IS NULL) OR ([RES_BASE4_BUD"& _
                "GET_COST] = @Original_RES_BASE4_BUDGET_COST)) AND ((@IsNull_RES_BASE5_BUDGET_COS"& _
                "T = 1 AND [RES_BASE5_BUDGET_COST] IS NULL) OR ([RES_BASE5_BUDGET_COST] = @Origin"& _
                "al_RES_BASE5_BUDGET_COST)) AND ((@IsNull_RES_BASE6_BUDGET_COST = 1 AND [RES_BASE"& _
                "6_BUDGET_COST] IS NULL) OR ([RES_BASE6_BUDGET_COST] = @Original_RES_BASE6_BUDGET"& _
                "_COST)) AND ((@IsNull_RES_BASE7_BUDGET_COST = 1 AND [RES_BASE7_BUDGET_COST] IS N"& _
                "ULL) OR ([RES_BASE7_BUDGET_COST] = @Original_RES_BASE7_BUDGET_COST)) AND ((@IsNu"& _
                "ll_RES_BASE8_BUDGET_COST = 1 AND [RES_BASE8_BUDGET_COST] IS NULL) OR ([RES_BASE8"& _
                "_BUDGET_COST] = @Original_RES_BASE8_BUDGET_COST)) AND ((@IsNull_RES_BASE9_BUDGET"& _
                "_COST = 1 AND [RES_BASE9_BUDGET_COST] IS NULL) OR ([RES_BASE9_BUDGET_COST] = @Or"& _
                "iginal_RES_BASE9_BUDGET_COST)) AND ((@IsNull_RES_BASE10_BUDGET_COST = 1 AND [RES"& _
                "_BASE10_BUDGET_COST] IS NULL) OR ([RES_BASE10_BUDGET_COST] = @Original_RES_BASE1"& _
                "0_BUDGET_COST)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJ_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_RTYPE", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_RTYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@change_flag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "change_flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_CODE", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_CODE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE1_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE1_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE2_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE2_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE3_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE3_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE4_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE4_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE5_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE5_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE6_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE6_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE7_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE7_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE8_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE8_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE9_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE9_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OUTLINECODE10_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE10_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_STANDARD_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_STANDARD_RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_OVERTIME_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OVERTIME_RATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST_PER_USE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_PER_USE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_EMAIL_ADDRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_EMAIL_ADDRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_MATERIAL_LABEL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_MATERIAL_LABEL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_GROUP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_GROUP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_MAX_UNITS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_MAX_UNITS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BOOKING_TYPE", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BOOKING_TYPE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_CANLEVEL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_CANLEVEL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_HYPERLINK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_HYPERLINK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_HYPERLINK_HREF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_HYPERLINK_HREF", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NTACCOUNT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NTACCOUNT", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_IS_GENERIC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_IS_GENERIC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_IS_TEAM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_IS_TEAM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_CALENDAR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_CALENDAR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST_CENTER", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_CENTER", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ACT_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_REM_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_REM_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ACT_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ACT_OVERTIME_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_OVERTIME_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_ACT_OVERTIME_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_OVERTIME_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_WORK_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_WORK_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BCWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BCWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BCWS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BCWS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DUR10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_COST10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_FLAG20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM19", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_NUM20", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE6", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE7", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE8", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_DATE10", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT17", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT18", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT19", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT20", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT21", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT21", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT22", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT22", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT23", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT23", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT24", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT24", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT25", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT25", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT26", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT26", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT27", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT27", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT28", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT28", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT29", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT29", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_TEXT30", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT30", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE1_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE2_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE3_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE4_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE5_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE6_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE7_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE8_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE9_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE10_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE1_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE2_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE3_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE4_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE5_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE6_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE7_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE8_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE9_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE10_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE1_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE2_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE3_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE4_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE5_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE6_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE7_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE8_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE9_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE10_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE1_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE2_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE3_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE4_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE5_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE6_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE7_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE8_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE9_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RES_BASE10_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PROJ_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PROJ_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_UID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_UID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NAME", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NAME", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_RTYPE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_RTYPE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_RTYPE", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_RTYPE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_change_flag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "change_flag", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_change_flag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "change_flag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_CODE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_CODE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_CODE", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_CODE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE1_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE1_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE1_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE1_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE2_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE2_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE2_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE2_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE3_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE3_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE3_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE3_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE4_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE4_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE4_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE4_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE5_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE5_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE5_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE5_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE6_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE6_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE6_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE6_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE7_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE7_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE7_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE7_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE8_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE8_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE8_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE8_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE9_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE9_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE9_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE9_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_OUTLINECODE10_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE10_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OUTLINECODE10_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OUTLINECODE10_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_STANDARD_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_STANDARD_RATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_OVERTIME_RATE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_OVERTIME_RATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST_PER_USE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_PER_USE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_EMAIL_ADDRESS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_EMAIL_ADDRESS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_EMAIL_ADDRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_EMAIL_ADDRESS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_MATERIAL_LABEL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_MATERIAL_LABEL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_MATERIAL_LABEL", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_MATERIAL_LABEL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_GROUP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_GROUP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_GROUP", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_GROUP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_MAX_UNITS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_MAX_UNITS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BOOKING_TYPE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BOOKING_TYPE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BOOKING_TYPE", Global.System.Data.SqlDbType.TinyInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BOOKING_TYPE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_CANLEVEL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_CANLEVEL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_HYPERLINK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_HYPERLINK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_HYPERLINK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_HYPERLINK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_HYPERLINK_HREF", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_HYPERLINK_HREF", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_HYPERLINK_HREF", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_HYPERLINK_HREF", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NTACCOUNT", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NTACCOUNT", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NTACCOUNT", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NTACCOUNT", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_IS_GENERIC", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_IS_GENERIC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_IS_TEAM", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_IS_TEAM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE_CALENDAR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_CALENDAR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE_CALENDAR", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_CALENDAR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST_CENTER", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_CENTER", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST_CENTER", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_CENTER", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_ACT_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_ACT_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_REM_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_REM_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_REM_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_REM_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_ACT_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_ACT_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_ACT_OVERTIME_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_OVERTIME_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_ACT_OVERTIME_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_OVERTIME_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_ACT_OVERTIME_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_OVERTIME_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_ACT_OVERTIME_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_ACT_OVERTIME_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST_VARIANCE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_VARIANCE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST_VARIANCE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_WORK_VARIANCE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_WORK_VARIANCE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_WORK_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_WORK_VARIANCE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BCWP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BCWP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BCWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BCWP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BCWS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BCWS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BCWS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BCWS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DUR10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DUR10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DUR10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_COST10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_COST10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_COST10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG11", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG12", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG13", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG14", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG15", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG15", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG16", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG16", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG17", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG17", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG18", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG18", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG19", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG19", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_FLAG20", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG20", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_FLAG20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_FLAG20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM11", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM12", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM13", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM14", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM15", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM15", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM16", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM16", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM17", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM17", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM18", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM18", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM19", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM19", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM19", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_NUM20", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM20", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_NUM20", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_NUM20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE6", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE7", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE8", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_DATE10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_DATE10", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_DATE10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT11", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT12", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT13", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT14", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT15", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT15", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT16", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT16", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT17", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT17", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT17", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT18", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT18", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT18", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT19", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT19", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT19", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT20", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT20", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT20", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT21", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT21", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT21", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT21", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT22", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT22", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT22", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT22", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT23", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT23", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT23", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT23", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT24", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT24", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT24", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT24", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT25", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT25", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT25", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT25", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT26", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT26", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT26", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT26", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT27", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT27", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT27", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT27", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT28", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT28", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT28", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT28", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT29", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT29", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT29", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT29", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_TEXT30", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT30", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_TEXT30", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_TEXT30", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE1_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE1_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE2_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE2_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE3_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE3_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE4_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE4_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE5_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE5_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE6_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE6_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE7_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE7_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE8_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE8_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE9_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE9_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE10_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE10_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE1_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE1_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE2_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE2_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE3_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE3_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE4_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE4_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE5_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE5_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE6_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE6_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE7_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE7_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE8_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE8_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE9_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE9_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE10_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE10_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE1_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE1_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE2_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE2_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE3_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE3_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE4_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE4_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE5_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE5_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE6_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE6_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE7_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE7_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE8_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE8_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE9_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE9_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE10_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE10_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE1_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE1_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE1_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE2_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE2_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE2_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE3_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE3_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE3_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE4_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE4_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE4_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE5_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE5_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE5_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE6_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE6_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE6_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE7_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE7_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE7_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE8_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE8_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE8_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE9_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE9_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE9_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_RES_BASE10_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RES_BASE10_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RES_BASE10_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal RES_UID As Global.System.Nullable(Of Integer),  _
                    ByVal RES_GUID As String,  _
                    ByVal RES_ID As Global.System.Nullable(Of Integer),  _
                    ByVal RES_NAME As String,  _
                    ByVal RES_RTYPE As Global.System.Nullable(Of Short),  _
                    ByVal change_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_CODE As String,  _
                    ByVal RES_OUTLINECODE1_GUID As String,  _
                    ByVal RES_OUTLINECODE2_GUID As String,  _
                    ByVal RES_OUTLINECODE3_GUID As String,  _
                    ByVal RES_OUTLINECODE4_GUID As String,  _
                    ByVal RES_OUTLINECODE5_GUID As String,  _
                    ByVal RES_OUTLINECODE6_GUID As String,  _
                    ByVal RES_OUTLINECODE7_GUID As String,  _
                    ByVal RES_OUTLINECODE8_GUID As String,  _
                    ByVal RES_OUTLINECODE9_GUID As String,  _
                    ByVal RES_OUTLINECODE10_GUID As String,  _
                    ByVal RES_STANDARD_RATE As Decimal,  _
                    ByVal RES_OVERTIME_RATE As Decimal,  _
                    ByVal RES_COST_PER_USE As Decimal,  _
                    ByVal RES_EMAIL_ADDRESS As String,  _
                    ByVal RES_MATERIAL_LABEL As String,  _
                    ByVal RES_GROUP As String,  _
                    ByVal RES_MAX_UNITS As Decimal,  _
                    ByVal RES_BOOKING_TYPE As Global.System.Nullable(Of Byte),  _
                    ByVal RES_CANLEVEL As Boolean,  _
                    ByVal RES_HYPERLINK As String,  _
                    ByVal RES_HYPERLINK_HREF As String,  _
                    ByVal RES_NTACCOUNT As String,  _
                    ByVal RES_IS_GENERIC As Boolean,  _
                    ByVal RES_IS_TEAM As Boolean,  _
                    ByVal RES_BASE_CALENDAR As String,  _
                    ByVal RES_COST_CENTER As String,  _
                    ByVal RES_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_ACT_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_WORK_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BCWP As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BCWS As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_DUR1 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR2 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR3 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR4 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR5 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR6 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR7 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR8 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR9 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_DUR10 As Global.System.Nullable(Of Integer),  _
                    ByVal RES_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal RES_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal RES_DATE10 As Global.System.Nullable(Of Date),  _
                    ByVal RES_TEXT1 As String,  _
                    ByVal RES_TEXT2 As String,  _
                    ByVal RES_TEXT3 As String,  _
                    ByVal RES_TEXT4 As String,  _
                    ByVal RES_TEXT5 As String,  _
                    ByVal RES_TEXT6 As String,  _
                    ByVal RES_TEXT7 As String,  _
                    ByVal RES_TEXT8 As String,  _
                    ByVal RES_TEXT9 As String,  _
                    ByVal RES_TEXT10 As String,  _
                    ByVal RES_TEXT11 As String,  _
                    ByVal RES_TEXT12 As String,  _
                    ByVal RES_TEXT13 As String,  _
                    ByVal RES_TEXT14 As String,  _
                    ByVal RES_TEXT15 As String,  _
                    ByVal RES_TEXT16 As String,  _
                    ByVal RES_TEXT17 As String,  _
                    ByVal RES_TEXT18 As String,  _
                    ByVal RES_TEXT19 As String,  _
                    ByVal RES_TEXT20 As String,  _
                    ByVal RES_TEXT21 As String,  _
                    ByVal RES_TEXT22 As String,  _
                    ByVal RES_TEXT23 As String,  _
                    ByVal RES_TEXT24 As String,  _
                    ByVal RES_TEXT25 As String,  _
                    ByVal RES_TEXT26 As String,  _
                    ByVal RES_TEXT27 As String,  _
                    ByVal RES_TEXT28 As String,  _
                    ByVal RES_TEXT29 As String,  _
                    ByVal RES_TEXT30 As String,  _
                    ByVal RES_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal RES_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_UID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_GUID As String,  _
                    ByVal Original_RES_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_NAME As String,  _
                    ByVal Original_RES_RTYPE As Global.System.Nullable(Of Short),  _
                    ByVal Original_change_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_CODE As String,  _
                    ByVal Original_RES_OUTLINECODE1_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE2_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE3_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE4_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE5_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE6_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE7_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE8_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE9_GUID As String,  _
                    ByVal Original_RES_OUTLINECODE10_GUID As String,  _
                    ByVal Original_RES_STANDARD_RATE As Decimal,  _
                    ByVal Original_RES_OVERTIME_RATE As Decimal,  _
                    ByVal Original_RES_COST_PER_USE As Decimal,  _
                    ByVal Original_RES_EMAIL_ADDRESS As String,  _
                    ByVal Original_RES_MATERIAL_LABEL As String,  _
                    ByVal Original_RES_GROUP As String,  _
                    ByVal Original_RES_MAX_UNITS As Decimal,  _
                    ByVal Original_RES_BOOKING_TYPE As Global.System.Nullable(Of Byte),  _
                    ByVal Original_RES_CANLEVEL As Boolean,  _
                    ByVal Original_RES_HYPERLINK As String,  _
                    ByVal Original_RES_HYPERLINK_HREF As String,  _
                    ByVal Original_RES_NTACCOUNT As String,  _
                    ByVal Original_RES_IS_GENERIC As Boolean,  _
                    ByVal Original_RES_IS_TEAM As Boolean,  _
                    ByVal Original_RES_BASE_CALENDAR As String,  _
                    ByVal Original_RES_COST_CENTER As String,  _
                    ByVal Original_RES_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_ACT_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_WORK_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BCWP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BCWS As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_DUR1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_DUR10 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_RES_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_RES_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_DATE10 As Global.System.Nullable(Of Date),  _
                    ByVal Original_RES_TEXT1 As String,  _
                    ByVal Original_RES_TEXT2 As String,  _
                    ByVal Original_RES_TEXT3 As String,  _
                    ByVal Original_RES_TEXT4 As String,  _
                    ByVal Original_RES_TEXT5 As String,  _
                    ByVal Original_RES_TEXT6 As String,  _
                    ByVal Original_RES_TEXT7 As String,  _
                    ByVal Original_RES_TEXT8 As String,  _
                    ByVal Original_RES_TEXT9 As String,  _
                    ByVal Original_RES_TEXT10 As String,  _
                    ByVal Original_RES_TEXT11 As String,  _
                    ByVal Original_RES_TEXT12 As String,  _
                    ByVal Original_RES_TEXT13 As String,  _
                    ByVal Original_RES_TEXT14 As String,  _
                    ByVal Original_RES_TEXT15 As String,  _
                    ByVal Original_RES_TEXT16 As String,  _
                    ByVal Original_RES_TEXT17 As String,  _
                    ByVal Original_RES_TEXT18 As String,  _
                    ByVal Original_RES_TEXT19 As String,  _
                    ByVal Original_RES_TEXT20 As String,  _
                    ByVal Original_RES_TEXT21 As String,  _
                    ByVal Original_RES_TEXT22 As String,  _
                    ByVal Original_RES_TEXT23 As String,  _
                    ByVal Original_RES_TEXT24 As String,  _
                    ByVal Original_RES_TEXT25 As String,  _
                    ByVal Original_RES_TEXT26 As String,  _
                    ByVal Original_RES_TEXT27 As String,  _
                    ByVal Original_RES_TEXT28 As String,  _
                    ByVal Original_RES_TEXT29 As String,  _
                    ByVal Original_RES_TEXT30 As String,  _
                    ByVal Original_RES_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_RES_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal)) As Integer
            If (PROJ_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PROJ_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (RES_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(RES_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (RES_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RES_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(RES_GUID,String)
            End If
            If (RES_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(RES_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (RES_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(RES_NAME,String)
            End If
            If (RES_RTYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(RES_RTYPE.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (change_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(change_flag.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (RES_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(RES_CODE,String)
            End If
            If (RES_OUTLINECODE1_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(RES_OUTLINECODE1_GUID,String)
            End If
            If (RES_OUTLINECODE2_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(RES_OUTLINECODE2_GUID,String)
            End If
            If (RES_OUTLINECODE3_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(RES_OUTLINECODE3_GUID,String)
            End If
            If (RES_OUTLINECODE4_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(RES_OUTLINECODE4_GUID,String)
            End If
            If (RES_OUTLINECODE5_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(RES_OUTLINECODE5_GUID,String)
            End If
            If (RES_OUTLINECODE6_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(RES_OUTLINECODE6_GUID,String)
            End If
            If (RES_OUTLINECODE7_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(RES_OUTLINECODE7_GUID,String)
            End If
            If (RES_OUTLINECODE8_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(RES_OUTLINECODE8_GUID,String)
            End If
            If (RES_OUTLINECODE9_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(RES_OUTLINECODE9_GUID,String)
            End If
            If (RES_OUTLINECODE10_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(RES_OUTLINECODE10_GUID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(RES_STANDARD_RATE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(RES_OVERTIME_RATE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(RES_COST_PER_USE,Decimal)
            If (RES_EMAIL_ADDRESS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(RES_EMAIL_ADDRESS,String)
            End If
            If (RES_MATERIAL_LABEL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(RES_MATERIAL_LABEL,String)
            End If
            If (RES_GROUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(RES_GROUP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(RES_MAX_UNITS,Decimal)
            If (RES_BOOKING_TYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(RES_BOOKING_TYPE.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(RES_CANLEVEL,Boolean)
            If (RES_HYPERLINK Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(RES_HYPERLINK,String)
            End If
            If (RES_HYPERLINK_HREF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(RES_HYPERLINK_HREF,String)
            End If
            If (RES_NTACCOUNT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(RES_NTACCOUNT,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(RES_IS_GENERIC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(31).Value = CType(RES_IS_TEAM,Boolean)
            If (RES_BASE_CALENDAR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(RES_BASE_CALENDAR,String)
            End If
            If (RES_COST_CENTER Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(RES_COST_CENTER,String)
            End If
            If (RES_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(RES_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (RES_ACT_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(RES_ACT_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (RES_REM_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(RES_REM_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (RES_ACT_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(RES_ACT_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (RES_ACT_OVERTIME_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(RES_ACT_OVERTIME_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (RES_ACT_OVERTIME_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(RES_ACT_OVERTIME_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (RES_COST_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(RES_COST_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (RES_WORK_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(RES_WORK_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (RES_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(RES_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (RES_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(RES_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (RES_BCWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(RES_BCWP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (RES_BCWS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(RES_BCWS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(RES_DUR1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(RES_DUR2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(RES_DUR3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(RES_DUR4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(RES_DUR5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(RES_DUR6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(RES_DUR7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(RES_DUR8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(RES_DUR9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (RES_DUR10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(RES_DUR10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (RES_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(RES_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (RES_COST1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(RES_COST1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (RES_COST2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(RES_COST2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (RES_COST3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(RES_COST3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (RES_COST4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(RES_COST4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (RES_COST5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(RES_COST5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (RES_COST6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(RES_COST6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (RES_COST7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(RES_COST7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (RES_COST8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(RES_COST8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (RES_COST9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(RES_COST9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (RES_COST10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(RES_COST10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(RES_FLAG1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(RES_FLAG2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(RES_FLAG3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(RES_FLAG4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(RES_FLAG5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(RES_FLAG6.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(RES_FLAG7.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(RES_FLAG8.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(RES_FLAG9.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(RES_FLAG10.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(RES_FLAG11.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(RES_FLAG12.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(RES_FLAG13.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(RES_FLAG14.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(RES_FLAG15.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(RES_FLAG16.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(RES_FLAG17.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(RES_FLAG18.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(RES_FLAG19.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (RES_FLAG20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(RES_FLAG20.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(RES_NUM1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(RES_NUM2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(RES_NUM3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(RES_NUM4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(RES_NUM5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(RES_NUM6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(RES_NUM7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(RES_NUM8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(RES_NUM9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(RES_NUM10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(RES_NUM11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(RES_NUM12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(RES_NUM13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(RES_NUM14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(RES_NUM15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(RES_NUM16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(RES_NUM17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(RES_NUM18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(RES_NUM19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            End If
            If (RES_NUM20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(RES_NUM20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(RES_DATE1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(RES_DATE2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(RES_DATE3.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(RES_DATE4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(RES_DATE5.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(RES_DATE6.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(RES_DATE7.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(RES_DATE8.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(RES_DATE9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            End If
            If (RES_DATE10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(RES_DATE10.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            End If
            If (RES_TEXT1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(RES_TEXT1,String)
            End If
            If (RES_TEXT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(RES_TEXT2,String)
            End If
            If (RES_TEXT3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(RES_TEXT3,String)
            End If
            If (RES_TEXT4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(RES_TEXT4,String)
            End If
            If (RES_TEXT5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(RES_TEXT5,String)
            End If
            If (RES_TEXT6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(RES_TEXT6,String)
            End If
            If (RES_TEXT7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(RES_TEXT7,String)
            End If
            If (RES_TEXT8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(RES_TEXT8,String)
            End If
            If (RES_TEXT9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(RES_TEXT9,String)
            End If
            If (RES_TEXT10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(RES_TEXT10,String)
            End If
            If (RES_TEXT11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(RES_TEXT11,String)
            End If
            If (RES_TEXT12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(RES_TEXT12,String)
            End If
            If (RES_TEXT13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(RES_TEXT13,String)
            End If
            If (RES_TEXT14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(RES_TEXT14,String)
            End If
            If (RES_TEXT15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(RES_TEXT15,String)
            End If
            If (RES_TEXT16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(RES_TEXT16,String)
            End If
            If (RES_TEXT17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(RES_TEXT17,String)
            End If
            If (RES_TEXT18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(RES_TEXT18,String)
            End If
            If (RES_TEXT19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(RES_TEXT19,String)
            End If
            If (RES_TEXT20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(RES_TEXT20,String)
            End If
            If (RES_TEXT21 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(RES_TEXT21,String)
            End If
            If (RES_TEXT22 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(RES_TEXT22,String)
            End If
            If (RES_TEXT23 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(RES_TEXT23,String)
            End If
            If (RES_TEXT24 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(RES_TEXT24,String)
            End If
            If (RES_TEXT25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(RES_TEXT25,String)
            End If
            If (RES_TEXT26 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(RES_TEXT26,String)
            End If
            If (RES_TEXT27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(RES_TEXT27,String)
            End If
            If (RES_TEXT28 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(RES_TEXT28,String)
            End If
            If (RES_TEXT29 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(RES_TEXT29,String)
            End If
            If (RES_TEXT30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(RES_TEXT30,String)
            End If
            If (RES_BASE_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(RES_BASE_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE1_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(RES_BASE1_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE2_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(RES_BASE2_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE3_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(RES_BASE3_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE4_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(RES_BASE4_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE5_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(RES_BASE5_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE6_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(RES_BASE6_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE7_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(RES_BASE7_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE8_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(RES_BASE8_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE9_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(RES_BASE9_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE10_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(RES_BASE10_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(RES_BASE_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE1_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(RES_BASE1_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE2_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(RES_BASE2_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE3_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(RES_BASE3_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE4_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(RES_BASE4_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE5_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(RES_BASE5_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE6_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(RES_BASE6_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE7_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(RES_BASE7_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE8_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(RES_BASE8_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE9_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(RES_BASE9_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE10_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(RES_BASE10_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(RES_BASE_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE1_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(RES_BASE1_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE2_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(RES_BASE2_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE3_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(RES_BASE3_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE4_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(RES_BASE4_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE5_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(RES_BASE5_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE6_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(RES_BASE6_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE7_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(RES_BASE7_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE8_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(RES_BASE8_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE9_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(RES_BASE9_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE10_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(RES_BASE10_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(RES_BASE_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE1_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(RES_BASE1_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE2_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(RES_BASE2_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE3_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(RES_BASE3_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE4_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(RES_BASE4_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE5_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(RES_BASE5_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE6_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(RES_BASE6_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE7_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(RES_BASE7_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE8_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(RES_BASE8_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE9_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(RES_BASE9_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (RES_BASE10_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(RES_BASE10_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (Original_PROJ_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(Original_PROJ_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(Original_RES_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RES_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(Original_RES_GUID,String)
            End If
            If (Original_RES_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(Original_RES_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(Original_RES_NAME,String)
            End If
            If (Original_RES_RTYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(Original_RES_RTYPE.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (Original_change_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(Original_change_flag.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_CODE Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(Original_RES_CODE,String)
            End If
            If (Original_RES_OUTLINECODE1_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(Original_RES_OUTLINECODE1_GUID,String)
            End If
            If (Original_RES_OUTLINECODE2_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(Original_RES_OUTLINECODE2_GUID,String)
            End If
            If (Original_RES_OUTLINECODE3_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(Original_RES_OUTLINECODE3_GUID,String)
            End If
            If (Original_RES_OUTLINECODE4_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(Original_RES_OUTLINECODE4_GUID,String)
            End If
            If (Original_RES_OUTLINECODE5_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(Original_RES_OUTLINECODE5_GUID,String)
            End If
            If (Original_RES_OUTLINECODE6_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(Original_RES_OUTLINECODE6_GUID,String)
            End If
            If (Original_RES_OUTLINECODE7_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(Original_RES_OUTLINECODE7_GUID,String)
            End If
            If (Original_RES_OUTLINECODE8_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(Original_RES_OUTLINECODE8_GUID,String)
            End If
            If (Original_RES_OUTLINECODE9_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(Original_RES_OUTLINECODE9_GUID,String)
            End If
            If (Original_RES_OUTLINECODE10_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(Original_RES_OUTLINECODE10_GUID,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(226).Value = CType(Original_RES_STANDARD_RATE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(227).Value = CType(Original_RES_OVERTIME_RATE,Decimal)
            Me.Adapter.UpdateCommand.Parameters(228).Value = CType(Original_RES_COST_PER_USE,Decimal)
            If (Original_RES_EMAIL_ADDRESS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(Original_RES_EMAIL_ADDRESS,String)
            End If
            If (Original_RES_MATERIAL_LABEL Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(Original_RES_MATERIAL_LABEL,String)
            End If
            If (Original_RES_GROUP Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(Original_RES_GROUP,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(235).Value = CType(Original_RES_MAX_UNITS,Decimal)
            If (Original_RES_BOOKING_TYPE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(Original_RES_BOOKING_TYPE.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(238).Value = CType(Original_RES_CANLEVEL,Boolean)
            If (Original_RES_HYPERLINK Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(Original_RES_HYPERLINK,String)
            End If
            If (Original_RES_HYPERLINK_HREF Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(Original_RES_HYPERLINK_HREF,String)
            End If
            If (Original_RES_NTACCOUNT Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(Original_RES_NTACCOUNT,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(245).Value = CType(Original_RES_IS_GENERIC,Boolean)
            Me.Adapter.UpdateCommand.Parameters(246).Value = CType(Original_RES_IS_TEAM,Boolean)
            If (Original_RES_BASE_CALENDAR Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(Original_RES_BASE_CALENDAR,String)
            End If
            If (Original_RES_COST_CENTER Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(Original_RES_COST_CENTER,String)
            End If
            If (Original_RES_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(Original_RES_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_ACT_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(Original_RES_ACT_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_REM_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(Original_RES_REM_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_ACT_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(Original_RES_ACT_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_ACT_OVERTIME_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(Original_RES_ACT_OVERTIME_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_ACT_OVERTIME_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(Original_RES_ACT_OVERTIME_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(Original_RES_COST_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_WORK_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = CType(Original_RES_WORK_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(265).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(266).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = CType(Original_RES_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(267).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(268).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = CType(Original_RES_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(269).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(270).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BCWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(Original_RES_BCWP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BCWS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(Original_RES_BCWS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(Original_RES_DUR1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(Original_RES_DUR2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(Original_RES_DUR3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(Original_RES_DUR4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(Original_RES_DUR5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(Original_RES_DUR6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(Original_RES_DUR7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(Original_RES_DUR8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(Original_RES_DUR9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DUR10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(Original_RES_DUR10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(Original_RES_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(Original_RES_COST1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(Original_RES_COST2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(Original_RES_COST3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(Original_RES_COST4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(Original_RES_COST5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(306).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(Original_RES_COST6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(308).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(Original_RES_COST7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(310).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(Original_RES_COST8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(312).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_RES_COST9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(314).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_COST10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_RES_COST10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_RES_FLAG1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_RES_FLAG2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_RES_FLAG3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_RES_FLAG4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_RES_FLAG5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_RES_FLAG6.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_RES_FLAG7.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_RES_FLAG8.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_RES_FLAG9.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_RES_FLAG10.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_RES_FLAG11.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_RES_FLAG12.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_RES_FLAG13.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_RES_FLAG14.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_RES_FLAG15.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_RES_FLAG16.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_RES_FLAG17.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_RES_FLAG18.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_RES_FLAG19.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_FLAG20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_RES_FLAG20.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_RES_NUM1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_RES_NUM2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_RES_NUM3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_RES_NUM4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_RES_NUM5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_RES_NUM6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_RES_NUM7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_RES_NUM8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_RES_NUM9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_RES_NUM10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_RES_NUM11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_RES_NUM12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_RES_NUM13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_RES_NUM14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_RES_NUM15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_RES_NUM16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(Original_RES_NUM17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(Original_RES_NUM18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(Original_RES_NUM19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_NUM20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(Original_RES_NUM20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(Original_RES_DATE1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(Original_RES_DATE2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(Original_RES_DATE3.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(Original_RES_DATE4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(Original_RES_DATE5.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(Original_RES_DATE6.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(Original_RES_DATE7.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(Original_RES_DATE8.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(Original_RES_DATE9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_DATE10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = CType(Original_RES_DATE10.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_TEXT1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = CType(Original_RES_TEXT1,String)
            End If
            If (Original_RES_TEXT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = CType(Original_RES_TEXT2,String)
            End If
            If (Original_RES_TEXT3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = CType(Original_RES_TEXT3,String)
            End If
            If (Original_RES_TEXT4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(424).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(424).Value = CType(Original_RES_TEXT4,String)
            End If
            If (Original_RES_TEXT5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(426).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(426).Value = CType(Original_RES_TEXT5,String)
            End If
            If (Original_RES_TEXT6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(428).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(428).Value = CType(Original_RES_TEXT6,String)
            End If
            If (Original_RES_TEXT7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(429).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(430).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(429).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(430).Value = CType(Original_RES_TEXT7,String)
            End If
            If (Original_RES_TEXT8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(432).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(432).Value = CType(Original_RES_TEXT8,String)
            End If
            If (Original_RES_TEXT9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(434).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(434).Value = CType(Original_RES_TEXT9,String)
            End If
            If (Original_RES_TEXT10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(436).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(436).Value = CType(Original_RES_TEXT10,String)
            End If
            If (Original_RES_TEXT11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(437).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(438).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(437).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(438).Value = CType(Original_RES_TEXT11,String)
            End If
            If (Original_RES_TEXT12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(440).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(440).Value = CType(Original_RES_TEXT12,String)
            End If
            If (Original_RES_TEXT13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(442).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(442).Value = CType(Original_RES_TEXT13,String)
            End If
            If (Original_RES_TEXT14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(443).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(444).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(443).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(444).Value = CType(Original_RES_TEXT14,String)
            End If
            If (Original_RES_TEXT15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(445).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(446).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(445).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(446).Value = CType(Original_RES_TEXT15,String)
            End If
            If (Original_RES_TEXT16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(447).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(448).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(447).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(448).Value = CType(Original_RES_TEXT16,String)
            End If
            If (Original_RES_TEXT17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(449).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(450).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(449).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(450).Value = CType(Original_RES_TEXT17,String)
            End If
            If (Original_RES_TEXT18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(451).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(452).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(451).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(452).Value = CType(Original_RES_TEXT18,String)
            End If
            If (Original_RES_TEXT19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(453).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(454).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(453).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(454).Value = CType(Original_RES_TEXT19,String)
            End If
            If (Original_RES_TEXT20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(455).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(456).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(455).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(456).Value = CType(Original_RES_TEXT20,String)
            End If
            If (Original_RES_TEXT21 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(457).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(458).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(457).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(458).Value = CType(Original_RES_TEXT21,String)
            End If
            If (Original_RES_TEXT22 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(459).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(460).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(459).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(460).Value = CType(Original_RES_TEXT22,String)
            End If
            If (Original_RES_TEXT23 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(461).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(462).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(461).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(462).Value = CType(Original_RES_TEXT23,String)
            End If
            If (Original_RES_TEXT24 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(463).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(464).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(463).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(464).Value = CType(Original_RES_TEXT24,String)
            End If
            If (Original_RES_TEXT25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(465).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(466).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(465).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(466).Value = CType(Original_RES_TEXT25,String)
            End If
            If (Original_RES_TEXT26 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(467).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(468).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(467).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(468).Value = CType(Original_RES_TEXT26,String)
            End If
            If (Original_RES_TEXT27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(469).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(470).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(469).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(470).Value = CType(Original_RES_TEXT27,String)
            End If
            If (Original_RES_TEXT28 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(471).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(472).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(471).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(472).Value = CType(Original_RES_TEXT28,String)
            End If
            If (Original_RES_TEXT29 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(473).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(474).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(473).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(474).Value = CType(Original_RES_TEXT29,String)
            End If
            If (Original_RES_TEXT30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(475).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(476).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(475).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(476).Value = CType(Original_RES_TEXT30,String)
            End If
            If (Original_RES_BASE_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(477).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(478).Value = CType(Original_RES_BASE_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(477).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(478).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE1_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(479).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(480).Value = CType(Original_RES_BASE1_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(479).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(480).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE2_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(481).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(482).Value = CType(Original_RES_BASE2_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(481).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(482).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE3_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(483).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(484).Value = CType(Original_RES_BASE3_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(483).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(484).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE4_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(485).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(486).Value = CType(Original_RES_BASE4_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(485).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(486).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE5_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(487).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(488).Value = CType(Original_RES_BASE5_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(487).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(488).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE6_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(489).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(490).Value = CType(Original_RES_BASE6_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(489).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(490).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE7_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(491).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(492).Value = CType(Original_RES_BASE7_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(491).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(492).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE8_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(493).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(494).Value = CType(Original_RES_BASE8_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(493).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(494).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE9_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(495).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(496).Value = CType(Original_RES_BASE9_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(495).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(496).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE10_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(497).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(498).Value = CType(Original_RES_BASE10_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(497).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(498).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(499).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(500).Value = CType(Original_RES_BASE_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(499).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(500).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE1_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(501).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(502).Value = CType(Original_RES_BASE1_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(501).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(502).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE2_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(503).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(504).Value = CType(Original_RES_BASE2_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(503).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(504).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE3_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(505).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(506).Value = CType(Original_RES_BASE3_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(505).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(506).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE4_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(507).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(508).Value = CType(Original_RES_BASE4_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(507).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(508).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE5_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(509).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(510).Value = CType(Original_RES_BASE5_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(509).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(510).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE6_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(511).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(512).Value = CType(Original_RES_BASE6_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(511).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(512).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE7_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(513).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(514).Value = CType(Original_RES_BASE7_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(513).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(514).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE8_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(515).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(516).Value = CType(Original_RES_BASE8_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(515).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(516).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE9_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(517).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(518).Value = CType(Original_RES_BASE9_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(517).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(518).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE10_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(519).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(520).Value = CType(Original_RES_BASE10_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(519).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(520).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(521).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(522).Value = CType(Original_RES_BASE_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(521).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(522).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE1_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(523).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(524).Value = CType(Original_RES_BASE1_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(523).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(524).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE2_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(525).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(526).Value = CType(Original_RES_BASE2_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(525).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(526).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE3_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(527).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(528).Value = CType(Original_RES_BASE3_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(527).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(528).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE4_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(529).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(530).Value = CType(Original_RES_BASE4_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(529).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(530).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE5_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(531).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(532).Value = CType(Original_RES_BASE5_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(531).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(532).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE6_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(533).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(534).Value = CType(Original_RES_BASE6_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(533).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(534).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE7_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(535).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(536).Value = CType(Original_RES_BASE7_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(535).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(536).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE8_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(537).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(538).Value = CType(Original_RES_BASE8_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(537).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(538).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE9_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(539).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(540).Value = CType(Original_RES_BASE9_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(539).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(540).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE10_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(541).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(542).Value = CType(Original_RES_BASE10_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(541).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(542).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(543).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(544).Value = CType(Original_RES_BASE_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(543).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(544).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE1_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(545).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(546).Value = CType(Original_RES_BASE1_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(545).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(546).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE2_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(547).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(548).Value = CType(Original_RES_BASE2_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(547).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(548).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE3_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(549).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(550).Value = CType(Original_RES_BASE3_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(549).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(550).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE4_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(551).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(552).Value = CType(Original_RES_BASE4_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(551).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(552).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE5_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(553).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(554).Value = CType(Original_RES_BASE5_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(553).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(554).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE6_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(555).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(556).Value = CType(Original_RES_BASE6_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(555).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(556).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE7_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(557).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(558).Value = CType(Original_RES_BASE7_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(557).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(558).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE8_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(559).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(560).Value = CType(Original_RES_BASE8_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(559).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(560).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE9_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(561).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(562).Value = CType(Original_RES_BASE9_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(561).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(562).Value = Global.System.DBNull.Value
            End If
            If (Original_RES_BASE10_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(563).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(564).Value = CType(Original_RES_BASE10_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(563).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(564).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
