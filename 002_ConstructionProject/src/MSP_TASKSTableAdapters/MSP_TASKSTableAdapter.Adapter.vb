Option Strict Off
Option Explicit On

Namespace MSP_TASKSTableAdapters
    
    ' The members of the generated adapter that the other pieces use and none holds: the adapter,
    ' connection, transaction and command collection, and the Insert/Update commands.
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class MSP_TASKSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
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
            tableMapping.DataSetTable = "MSP_TASKS"
            tableMapping.ColumnMappings.Add("PROJ_ID", "PROJ_ID")
            tableMapping.ColumnMappings.Add("TASK_UID", "TASK_UID")
            tableMapping.ColumnMappings.Add("TASK_ID", "TASK_ID")
            tableMapping.ColumnMappings.Add("TASK_PARENT_UID", "TASK_PARENT_UID")
            tableMapping.ColumnMappings.Add("TASK_GUID", "TASK_GUID")
            tableMapping.ColumnMappings.Add("TASK_PARENT_GUID", "TASK_PARENT_GUID")
            tableMapping.ColumnMappings.Add("TASK_START_DATE", "TASK_START_DATE")
            tableMapping.ColumnMappings.Add("TASK_FINISH_DATE", "TASK_FINISH_DATE")
            tableMapping.ColumnMappings.Add("TASK_WBS", "TASK_WBS")
            tableMapping.ColumnMappings.Add("TASK_NAME", "TASK_NAME")
            tableMapping.ColumnMappings.Add("TASK_RES_NAME", "TASK_RES_NAME")
            tableMapping.ColumnMappings.Add("TASK_OUTLINE_LEVEL", "TASK_OUTLINE_LEVEL")
            tableMapping.ColumnMappings.Add("TASK_OUTLINE_NUM", "TASK_OUTLINE_NUM")
            tableMapping.ColumnMappings.Add("TASK_PCT_COMP", "TASK_PCT_COMP")
            tableMapping.ColumnMappings.Add("TASK_PCT_WORK_COMP", "TASK_PCT_WORK_COMP")
            tableMapping.ColumnMappings.Add("TASK_PHY_PCT_COMP", "TASK_PHY_PCT_COMP")
            tableMapping.ColumnMappings.Add("TASK_ACT_START", "TASK_ACT_START")
            tableMapping.ColumnMappings.Add("TASK_ACT_FINISH", "TASK_ACT_FINISH")
            tableMapping.ColumnMappings.Add("TASK_WORK", "TASK_WORK")
            tableMapping.ColumnMappings.Add("TASK_ACT_WORK", "TASK_ACT_WORK")
            tableMapping.ColumnMappings.Add("TASK_REM_WORK", "TASK_REM_WORK")
            tableMapping.ColumnMappings.Add("TASK_ACT_DUR", "TASK_ACT_DUR")
            tableMapping.ColumnMappings.Add("TASK_REM_DUR", "TASK_REM_DUR")
            tableMapping.ColumnMappings.Add("TASK_FIXED_COST", "TASK_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_DUR", "TASK_DUR")
            tableMapping.ColumnMappings.Add("TASK_DUR1", "TASK_DUR1")
            tableMapping.ColumnMappings.Add("TASK_DUR2", "TASK_DUR2")
            tableMapping.ColumnMappings.Add("TASK_DUR3", "TASK_DUR3")
            tableMapping.ColumnMappings.Add("TASK_DUR4", "TASK_DUR4")
            tableMapping.ColumnMappings.Add("TASK_DUR5", "TASK_DUR5")
            tableMapping.ColumnMappings.Add("TASK_DUR6", "TASK_DUR6")
            tableMapping.ColumnMappings.Add("TASK_DUR7", "TASK_DUR7")
            tableMapping.ColumnMappings.Add("TASK_DUR8", "TASK_DUR8")
            tableMapping.ColumnMappings.Add("TASK_DUR9", "TASK_DUR9")
            tableMapping.ColumnMappings.Add("TASK_DUR10", "TASK_DUR10")
            tableMapping.ColumnMappings.Add("TASK_COST", "TASK_COST")
            tableMapping.ColumnMappings.Add("TASK_COST1", "TASK_COST1")
            tableMapping.ColumnMappings.Add("TASK_COST2", "TASK_COST2")
            tableMapping.ColumnMappings.Add("TASK_COST3", "TASK_COST3")
            tableMapping.ColumnMappings.Add("TASK_COST4", "TASK_COST4")
            tableMapping.ColumnMappings.Add("TASK_COST5", "TASK_COST5")
            tableMapping.ColumnMappings.Add("TASK_COST6", "TASK_COST6")
            tableMapping.ColumnMappings.Add("TASK_COST7", "TASK_COST7")
            tableMapping.ColumnMappings.Add("TASK_COST8", "TASK_COST8")
            tableMapping.ColumnMappings.Add("TASK_COST9", "TASK_COST9")
            tableMapping.ColumnMappings.Add("TASK_COST10", "TASK_COST10")
            tableMapping.ColumnMappings.Add("TASK_FLAG1", "TASK_FLAG1")
            tableMapping.ColumnMappings.Add("TASK_FLAG2", "TASK_FLAG2")
            tableMapping.ColumnMappings.Add("TASK_FLAG3", "TASK_FLAG3")
            tableMapping.ColumnMappings.Add("TASK_FLAG4", "TASK_FLAG4")
            tableMapping.ColumnMappings.Add("TASK_FLAG5", "TASK_FLAG5")
            tableMapping.ColumnMappings.Add("TASK_FLAG6", "TASK_FLAG6")
            tableMapping.ColumnMappings.Add("TASK_FLAG7", "TASK_FLAG7")
            tableMapping.ColumnMappings.Add("TASK_FLAG8", "TASK_FLAG8")
            tableMapping.ColumnMappings.Add("TASK_FLAG9", "TASK_FLAG9")
            tableMapping.ColumnMappings.Add("TASK_FLAG10", "TASK_FLAG10")
            tableMapping.ColumnMappings.Add("TASK_FLAG11", "TASK_FLAG11")
            tableMapping.ColumnMappings.Add("TASK_FLAG12", "TASK_FLAG12")
            tableMapping.ColumnMappings.Add("TASK_FLAG13", "TASK_FLAG13")
            tableMapping.ColumnMappings.Add("TASK_FLAG14", "TASK_FLAG14")
            tableMapping.ColumnMappings.Add("TASK_FLAG15", "TASK_FLAG15")
            tableMapping.ColumnMappings.Add("TASK_FLAG16", "TASK_FLAG16")
            tableMapping.ColumnMappings.Add("TASK_FLAG17", "TASK_FLAG17")
            tableMapping.ColumnMappings.Add("TASK_FLAG18", "TASK_FLAG18")
            tableMapping.ColumnMappings.Add("TASK_FLAG19", "TASK_FLAG19")
            tableMapping.ColumnMappings.Add("TASK_FLAG20", "TASK_FLAG20")
            tableMapping.ColumnMappings.Add("TASK_NUM1", "TASK_NUM1")
            tableMapping.ColumnMappings.Add("TASK_NUM2", "TASK_NUM2")
            tableMapping.ColumnMappings.Add("TASK_NUM3", "TASK_NUM3")
            tableMapping.ColumnMappings.Add("TASK_NUM4", "TASK_NUM4")
            tableMapping.ColumnMappings.Add("TASK_NUM5", "TASK_NUM5")
            tableMapping.ColumnMappings.Add("TASK_NUM6", "TASK_NUM6")
            tableMapping.ColumnMappings.Add("TASK_NUM7", "TASK_NUM7")
            tableMapping.ColumnMappings.Add("TASK_NUM8", "TASK_NUM8")
            tableMapping.ColumnMappings.Add("TASK_NUM9", "TASK_NUM9")
            tableMapping.ColumnMappings.Add("TASK_NUM10", "TASK_NUM10")
            tableMapping.ColumnMappings.Add("TASK_NUM11", "TASK_NUM11")
            tableMapping.ColumnMappings.Add("TASK_NUM12", "TASK_NUM12")
            tableMapping.ColumnMappings.Add("TASK_NUM13", "TASK_NUM13")
            tableMapping.ColumnMappings.Add("TASK_NUM14", "TASK_NUM14")
            tableMapping.ColumnMappings.Add("TASK_NUM15", "TASK_NUM15")
            tableMapping.ColumnMappings.Add("TASK_NUM16", "TASK_NUM16")
            tableMapping.ColumnMappings.Add("TASK_NUM17", "TASK_NUM17")
            tableMapping.ColumnMappings.Add("TASK_NUM18", "TASK_NUM18")
            tableMapping.ColumnMappings.Add("TASK_NUM19", "TASK_NUM19")
            tableMapping.ColumnMappings.Add("TASK_NUM20", "TASK_NUM20")
            tableMapping.ColumnMappings.Add("TASK_DATE1", "TASK_DATE1")
            tableMapping.ColumnMappings.Add("TASK_DATE2", "TASK_DATE2")
            tableMapping.ColumnMappings.Add("TASK_DATE3", "TASK_DATE3")
            tableMapping.ColumnMappings.Add("TASK_DATE4", "TASK_DATE4")
            tableMapping.ColumnMappings.Add("TASK_DATE5", "TASK_DATE5")
            tableMapping.ColumnMappings.Add("TASK_DATE6", "TASK_DATE6")
            tableMapping.ColumnMappings.Add("TASK_DATE7", "TASK_DATE7")
            tableMapping.ColumnMappings.Add("TASK_DATE8", "TASK_DATE8")
            tableMapping.ColumnMappings.Add("TASK_DATE9", "TASK_DATE9")
            tableMapping.ColumnMappings.Add("TASK_DATE10", "TASK_DATE10")
            tableMapping.ColumnMappings.Add("TASK_TEXT1", "TASK_TEXT1")
            tableMapping.ColumnMappings.Add("TASK_TEXT2", "TASK_TEXT2")
            tableMapping.ColumnMappings.Add("TASK_TEXT3", "TASK_TEXT3")
            tableMapping.ColumnMappings.Add("TASK_TEXT4", "TASK_TEXT4")
            tableMapping.ColumnMappings.Add("TASK_TEXT5", "TASK_TEXT5")
            tableMapping.ColumnMappings.Add("TASK_TEXT6", "TASK_TEXT6")
            tableMapping.ColumnMappings.Add("TASK_TEXT7", "TASK_TEXT7")
            tableMapping.ColumnMappings.Add("TASK_TEXT8", "TASK_TEXT8")
            tableMapping.ColumnMappings.Add("TASK_TEXT9", "TASK_TEXT9")
            tableMapping.ColumnMappings.Add("TASK_TEXT10", "TASK_TEXT10")
            tableMapping.ColumnMappings.Add("TASK_TEXT11", "TASK_TEXT11")
            tableMapping.ColumnMappings.Add("TASK_TEXT12", "TASK_TEXT12")
            tableMapping.ColumnMappings.Add("TASK_TEXT13", "TASK_TEXT13")
            tableMapping.ColumnMappings.Add("TASK_TEXT14", "TASK_TEXT14")
            tableMapping.ColumnMappings.Add("TASK_TEXT15", "TASK_TEXT15")
            tableMapping.ColumnMappings.Add("TASK_TEXT16", "TASK_TEXT16")
            tableMapping.ColumnMappings.Add("TASK_TEXT17", "TASK_TEXT17")
            tableMapping.ColumnMappings.Add("TASK_TEXT18", "TASK_TEXT18")
            tableMapping.ColumnMappings.Add("TASK_TEXT19", "TASK_TEXT19")
            tableMapping.ColumnMappings.Add("TASK_TEXT20", "TASK_TEXT20")
            tableMapping.ColumnMappings.Add("TASK_TEXT21", "TASK_TEXT21")
            tableMapping.ColumnMappings.Add("TASK_TEXT22", "TASK_TEXT22")
            tableMapping.ColumnMappings.Add("TASK_TEXT23", "TASK_TEXT23")
            tableMapping.ColumnMappings.Add("TASK_TEXT24", "TASK_TEXT24")
            tableMapping.ColumnMappings.Add("TASK_TEXT25", "TASK_TEXT25")
            tableMapping.ColumnMappings.Add("TASK_TEXT26", "TASK_TEXT26")
            tableMapping.ColumnMappings.Add("TASK_TEXT27", "TASK_TEXT27")
            tableMapping.ColumnMappings.Add("TASK_TEXT28", "TASK_TEXT28")
            tableMapping.ColumnMappings.Add("TASK_TEXT29", "TASK_TEXT29")
            tableMapping.ColumnMappings.Add("TASK_TEXT30", "TASK_TEXT30")
            tableMapping.ColumnMappings.Add("TASK_BASE_DUR", "TASK_BASE_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE1_DUR", "TASK_BASE1_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE2_DUR", "TASK_BASE2_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE3_DUR", "TASK_BASE3_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE4_DUR", "TASK_BASE4_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE5_DUR", "TASK_BASE5_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE6_DUR", "TASK_BASE6_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE7_DUR", "TASK_BASE7_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE8_DUR", "TASK_BASE8_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE9_DUR", "TASK_BASE9_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE10_DUR", "TASK_BASE10_DUR")
            tableMapping.ColumnMappings.Add("TASK_BASE_START", "TASK_BASE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE1_START", "TASK_BASE1_START")
            tableMapping.ColumnMappings.Add("TASK_BASE2_START", "TASK_BASE2_START")
            tableMapping.ColumnMappings.Add("TASK_BASE3_START", "TASK_BASE3_START")
            tableMapping.ColumnMappings.Add("TASK_BASE4_START", "TASK_BASE4_START")
            tableMapping.ColumnMappings.Add("TASK_BASE5_START", "TASK_BASE5_START")
            tableMapping.ColumnMappings.Add("TASK_BASE6_START", "TASK_BASE6_START")
            tableMapping.ColumnMappings.Add("TASK_BASE7_START", "TASK_BASE7_START")
            tableMapping.ColumnMappings.Add("TASK_BASE8_START", "TASK_BASE8_START")
            tableMapping.ColumnMappings.Add("TASK_BASE9_START", "TASK_BASE9_START")
            tableMapping.ColumnMappings.Add("TASK_BASE10_START", "TASK_BASE10_START")
            tableMapping.ColumnMappings.Add("TASK_BASE_FINISH", "TASK_BASE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE1_FINISH", "TASK_BASE1_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE2_FINISH", "TASK_BASE2_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE3_FINISH", "TASK_BASE3_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE4_FINISH", "TASK_BASE4_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE5_FINISH", "TASK_BASE5_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE6_FINISH", "TASK_BASE6_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE7_FINISH", "TASK_BASE7_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE8_FINISH", "TASK_BASE8_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE9_FINISH", "TASK_BASE9_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE10_FINISH", "TASK_BASE10_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE_WORK", "TASK_BASE_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE1_WORK", "TASK_BASE1_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE2_WORK", "TASK_BASE2_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE3_WORK", "TASK_BASE3_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE4_WORK", "TASK_BASE4_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE5_WORK", "TASK_BASE5_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE6_WORK", "TASK_BASE6_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE7_WORK", "TASK_BASE7_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE8_WORK", "TASK_BASE8_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE9_WORK", "TASK_BASE9_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE10_WORK", "TASK_BASE10_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE_COST", "TASK_BASE_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE1_COST", "TASK_BASE1_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE2_COST", "TASK_BASE2_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE3_COST", "TASK_BASE3_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE4_COST", "TASK_BASE4_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE5_COST", "TASK_BASE5_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE6_COST", "TASK_BASE6_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE7_COST", "TASK_BASE7_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE8_COST", "TASK_BASE8_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE9_COST", "TASK_BASE9_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE10_COST", "TASK_BASE10_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE_BUDGET_COST", "TASK_BASE_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE1_BUDGET_COST", "TASK_BASE1_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE2_BUDGET_COST", "TASK_BASE2_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE3_BUDGET_COST", "TASK_BASE3_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE4_BUDGET_COST", "TASK_BASE4_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE5_BUDGET_COST", "TASK_BASE5_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE6_BUDGET_COST", "TASK_BASE6_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE7_BUDGET_COST", "TASK_BASE7_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE8_BUDGET_COST", "TASK_BASE8_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE9_BUDGET_COST", "TASK_BASE9_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE10_BUDGET_COST", "TASK_BASE10_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE_BUDGET_WORK", "TASK_BASE_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE1_BUDGET_WORK", "TASK_BASE1_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE2_BUDGET_WORK", "TASK_BASE2_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE3_BUDGET_WORK", "TASK_BASE3_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE4_BUDGET_WORK", "TASK_BASE4_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE5_BUDGET_WORK", "TASK_BASE5_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE6_BUDGET_WORK", "TASK_BASE6_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE7_BUDGET_WORK", "TASK_BASE7_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE8_BUDGET_WORK", "TASK_BASE8_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE9_BUDGET_WORK", "TASK_BASE9_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE10_BUDGET_WORK", "TASK_BASE10_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_BASE_FIXED_COST", "TASK_BASE_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE1_FIXED_COST", "TASK_BASE1_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE2_FIXED_COST", "TASK_BASE2_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE3_FIXED_COST", "TASK_BASE3_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE4_FIXED_COST", "TASK_BASE4_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE5_FIXED_COST", "TASK_BASE5_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE6_FIXED_COST", "TASK_BASE6_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE7_FIXED_COST", "TASK_BASE7_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE8_FIXED_COST", "TASK_BASE8_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE9_FIXED_COST", "TASK_BASE9_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE10_FIXED_COST", "TASK_BASE10_FIXED_COST")
            tableMapping.ColumnMappings.Add("TASK_BASE_FIXED_COST_ACCRUAL", "TASK_BASE_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE1_FIXED_COST_ACCRUAL", "TASK_BASE1_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE2_FIXED_COST_ACCRUAL", "TASK_BASE2_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE3_FIXED_COST_ACCRUAL", "TASK_BASE3_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE4_FIXED_COST_ACCRUAL", "TASK_BASE4_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE5_FIXED_COST_ACCRUAL", "TASK_BASE5_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE6_FIXED_COST_ACCRUAL", "TASK_BASE6_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE7_FIXED_COST_ACCRUAL", "TASK_BASE7_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE8_FIXED_COST_ACCRUAL", "TASK_BASE8_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE9_FIXED_COST_ACCRUAL", "TASK_BASE9_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE10_FIXED_COST_ACCRUAL", "TASK_BASE10_FIXED_COST_ACCRUAL")
            tableMapping.ColumnMappings.Add("TASK_BASE_DELIVERABLE_START", "TASK_BASE_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE1_DELIVERABLE_START", "TASK_BASE1_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE2_DELIVERABLE_START", "TASK_BASE2_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE3_DELIVERABLE_START", "TASK_BASE3_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE4_DELIVERABLE_START", "TASK_BASE4_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE5_DELIVERABLE_START", "TASK_BASE5_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE6_DELIVERABLE_START", "TASK_BASE6_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE7_DELIVERABLE_START", "TASK_BASE7_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE8_DELIVERABLE_START", "TASK_BASE8_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE9_DELIVERABLE_START", "TASK_BASE9_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE10_DELIVERABLE_START", "TASK_BASE10_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_BASE_DELIVERABLE_FINISH", "TASK_BASE_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE1_DELIVERABLE_FINISH", "TASK_BASE1_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE2_DELIVERABLE_FINISH", "TASK_BASE2_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE3_DELIVERABLE_FINISH", "TASK_BASE3_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE4_DELIVERABLE_FINISH", "TASK_BASE4_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE5_DELIVERABLE_FINISH", "TASK_BASE5_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE6_DELIVERABLE_FINISH", "TASK_BASE6_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE7_DELIVERABLE_FINISH", "TASK_BASE7_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE8_DELIVERABLE_FINISH", "TASK_BASE8_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE9_DELIVERABLE_FINISH", "TASK_BASE9_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BASE10_DELIVERABLE_FINISH", "TASK_BASE10_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE1_GUID", "TASK_OUTLINECODE1_GUID")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE2_GUID", "TASK_OUTLINECODE2_GUID")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE3_GUID", "TASK_OUTLINECODE3_GUID")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE4_GUID", "TASK_OUTLINECODE4_GUID")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE5_GUID", "TASK_OUTLINECODE5_GUID")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE6_GUID", "TASK_OUTLINECODE6_GUID")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE7_GUID", "TASK_OUTLINECODE7_GUID")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE8_GUID", "TASK_OUTLINECODE8_GUID")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE9_GUID", "TASK_OUTLINECODE9_GUID")
            tableMapping.ColumnMappings.Add("TASK_OUTLINECODE10_GUID", "TASK_OUTLINECODE10_GUID")
            tableMapping.ColumnMappings.Add("TASK_DEADLINE", "TASK_DEADLINE")
            tableMapping.ColumnMappings.Add("TASK_NOTES", "TASK_NOTES")
            tableMapping.ColumnMappings.Add("TASK_IS_MILESTONE", "TASK_IS_MILESTONE")
            tableMapping.ColumnMappings.Add("TASK_IS_SUMMARY", "TASK_IS_SUMMARY")
            tableMapping.ColumnMappings.Add("TASK_IS_SUBPROJ", "TASK_IS_SUBPROJ")
            tableMapping.ColumnMappings.Add("change_flag", "change_flag")
            tableMapping.ColumnMappings.Add("TASK_IS_OVERALLOCATED", "TASK_IS_OVERALLOCATED")
            tableMapping.ColumnMappings.Add("TASK_IS_CRITICAL", "TASK_IS_CRITICAL")
            tableMapping.ColumnMappings.Add("TASK_IGNORES_RES_CALENDAR", "TASK_IGNORES_RES_CALENDAR")
            tableMapping.ColumnMappings.Add("TASK_IS_EFFORT_DRIVEN", "TASK_IS_EFFORT_DRIVEN")
            tableMapping.ColumnMappings.Add("TASK_IS_EXTERNAL", "TASK_IS_EXTERNAL")
            tableMapping.ColumnMappings.Add("TASK_IS_MANUALLY_SCHEDULED", "TASK_IS_MANUALLY_SCHEDULED")
            tableMapping.ColumnMappings.Add("TASK_IS_ACTIVE", "TASK_IS_ACTIVE")
            tableMapping.ColumnMappings.Add("TASK_IS_MARKED", "TASK_IS_MARKED")
            tableMapping.ColumnMappings.Add("TASK_OVERTIME_COST", "TASK_OVERTIME_COST")
            tableMapping.ColumnMappings.Add("TASK_ACT_OVERTIME_COST", "TASK_ACT_OVERTIME_COST")
            tableMapping.ColumnMappings.Add("TASK_OVERTIME_WORK", "TASK_OVERTIME_WORK")
            tableMapping.ColumnMappings.Add("TASK_ACT_OVERTIME_WORK", "TASK_ACT_OVERTIME_WORK")
            tableMapping.ColumnMappings.Add("TASK_INDEX", "TASK_INDEX")
            tableMapping.ColumnMappings.Add("TASK_DUR_VARIANCE", "TASK_DUR_VARIANCE")
            tableMapping.ColumnMappings.Add("TASK_START_VARIANCE", "TASK_START_VARIANCE")
            tableMapping.ColumnMappings.Add("TASK_FINISH_VARIANCE", "TASK_FINISH_VARIANCE")
            tableMapping.ColumnMappings.Add("TASK_COST_VARIANCE", "TASK_COST_VARIANCE")
            tableMapping.ColumnMappings.Add("TASK_WORK_VARIANCE", "TASK_WORK_VARIANCE")
            tableMapping.ColumnMappings.Add("TASK_DELIVERABLE_START", "TASK_DELIVERABLE_START")
            tableMapping.ColumnMappings.Add("TASK_DELIVERABLE_FINISH", "TASK_DELIVERABLE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_BUDGET_COST", "TASK_BUDGET_COST")
            tableMapping.ColumnMappings.Add("TASK_BUDGET_WORK", "TASK_BUDGET_WORK")
            tableMapping.ColumnMappings.Add("TASK_PRIORITY", "TASK_PRIORITY")
            tableMapping.ColumnMappings.Add("TASK_ACWP", "TASK_ACWP")
            tableMapping.ColumnMappings.Add("TASK_BCWP", "TASK_BCWP")
            tableMapping.ColumnMappings.Add("TASK_BCWS", "TASK_BCWS")
            tableMapping.ColumnMappings.Add("TASK_SPI", "TASK_SPI")
            tableMapping.ColumnMappings.Add("TASK_TCPI", "TASK_TCPI")
            tableMapping.ColumnMappings.Add("TASK_VAC", "TASK_VAC")
            tableMapping.ColumnMappings.Add("TASK_EAC", "TASK_EAC")
            tableMapping.ColumnMappings.Add("TASK_CV", "TASK_CV")
            tableMapping.ColumnMappings.Add("TASK_CPI", "TASK_CPI")
            tableMapping.ColumnMappings.Add("TASK_SV", "TASK_SV")
            tableMapping.ColumnMappings.Add("TASK_EARLY_START", "TASK_EARLY_START")
            tableMapping.ColumnMappings.Add("TASK_EARLY_FINISH", "TASK_EARLY_FINISH")
            tableMapping.ColumnMappings.Add("TASK_LATE_START", "TASK_LATE_START")
            tableMapping.ColumnMappings.Add("TASK_LATE_FINISH", "TASK_LATE_FINISH")
            tableMapping.ColumnMappings.Add("TASK_LEVELING_DELAY", "TASK_LEVELING_DELAY")
            tableMapping.ColumnMappings.Add("TASK_HYPERLINK", "TASK_HYPERLINK")
            tableMapping.ColumnMappings.Add("TASK_HYPERLINK_ADDRESS", "TASK_HYPERLINK_ADDRESS")
            tableMapping.ColumnMappings.Add("TASK_HYPERLINK_SUBADDRESS", "TASK_HYPERLINK_SUBADDRESS")
            tableMapping.ColumnMappings.Add("TASK_TOTAL_SLACK", "TASK_TOTAL_SLACK")
            tableMapping.ColumnMappings.Add("TASK_FREE_SLACK", "TASK_FREE_SLACK")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [msp].[TASKS] ([PROJ_ID], [TASK_UID], [TASK_ID], [TASK_PARENT_UID], "& _
                "[TASK_GUID], [TASK_PARENT_GUID], [TASK_START_DATE], [TASK_FINISH_DATE], [TASK_WB"& _
                "S], [TASK_NAME], [TASK_RES_NAME], [TASK_OUTLINE_LEVEL], [TASK_OUTLINE_NUM], [TAS"& _
                "K_PCT_COMP], [TASK_PCT_WORK_COMP], [TASK_PHY_PCT_COMP], [TASK_ACT_START], [TASK_"& _
                "ACT_FINISH], [TASK_WORK], [TASK_ACT_WORK], [TASK_REM_WORK], [TASK_ACT_DUR], [TAS"& _
                "K_REM_DUR], [TASK_FIXED_COST], [TASK_DUR], [TASK_DUR1], [TASK_DUR2], [TASK_DUR3]"& _
                ", [TASK_DUR4], [TASK_DUR5], [TASK_DUR6], [TASK_DUR7], [TASK_DUR8], [TASK_DUR9], "& _
                "[TASK_DUR10], [TASK_COST], [TASK_COST1], [TASK_COST2], [TASK_COST3], [TASK_COST4"& _
                "], [TASK_COST5], [TASK_COST6], [TASK_COST7], [TASK_COST8], [TASK_COST9], [TASK_C"& _
                "OST10], [TASK_FLAG1], [TASK_FLAG2], [TASK_FLAG3], [TASK_FLAG4], [TASK_FLAG5], [T"& _
                "ASK_FLAG6], [TASK_FLAG7], [TASK_FLAG8], [TASK_FLAG9], [TASK_FLAG10], [TASK_FLAG1"& _
                "1], [TASK_FLAG12], [TASK_FLAG13], [TASK_FLAG14], [TASK_FLAG15], [TASK_FLAG16], ["& _
                "TASK_FLAG17], [TASK_FLAG18], [TASK_FLAG19], [TASK_FLAG20], [TASK_NUM1], [TASK_NU"& _
                "M2], [TASK_NUM3], [TASK_NUM4], [TASK_NUM5], [TASK_NUM6], [TASK_NUM7], [TASK_NUM8"& _
                "], [TASK_NUM9], [TASK_NUM10], [TASK_NUM11], [TASK_NUM12], [TASK_NUM13], [TASK_NU"& _
                "M14], [TASK_NUM15], [TASK_NUM16], [TASK_NUM17], [TASK_NUM18], [TASK_NUM19], [TAS"& _
                "K_NUM20], [TASK_DATE1], [TASK_DATE2], [TASK_DATE3], [TASK_DATE4], [TASK_DATE5], "& _
                "[TASK_DATE6], [TASK_DATE7], [TASK_DATE8], [TASK_DATE9], [TASK_DATE10], [TASK_TEX"& _
                "T1], [TASK_TEXT2], [TASK_TEXT3], [TASK_TEXT4], [TASK_TEXT5], [TASK_TEXT6], [TASK"& _
                "_TEXT7], [TASK_TEXT8], [TASK_TEXT9], [TASK_TEXT10], [TASK_TEXT11], [TASK_TEXT12]"& _
                ", [TASK_TEXT13], [TASK_TEXT14], [TASK_TEXT15], [TASK_TEXT16], [TASK_TEXT17], [TA"& _
                "SK_TEXT18], [TASK_TEXT19], [TASK_TEXT20], [TASK_TEXT21], [TASK_TEXT22], [TASK_TE"& _
                "XT23], [TASK_TEXT24], [TASK_TEXT25], [TASK_TEXT26], [TASK_TEXT27], [TASK_TEXT28]"& _
                ", [TASK_TEXT29], [TASK_TEXT30], [TASK_BASE_DUR], [TASK_BASE1_DUR], [TASK_BASE2_D"& _
                "UR], [TASK_BASE3_DUR], [TASK_BASE4_DUR], [TASK_BASE5_DUR], [TASK_BASE6_DUR], [TA"& _
                "SK_BASE7_DUR], [TASK_BASE8_DUR], [TASK_BASE9_DUR], [TASK_BASE10_DUR], [TASK_BASE"& _
                "_START], [TASK_BASE1_START], [TASK_BASE2_START], [TASK_BASE3_START], [TASK_BASE4"& _
                "_START], [TASK_BASE5_START], [TASK_BASE6_START], [TASK_BASE7_START], [TASK_BASE8"& _
                "_START], [TASK_BASE9_START], [TASK_BASE10_START], [TASK_BASE_FINISH], [TASK_BASE"& _
                "1_FINISH], [TASK_BASE2_FINISH], [TASK_BASE3_FINISH], [TASK_BASE4_FINISH], [TASK_"& _
                "BASE5_FINISH], [TASK_BASE6_FINISH], [TASK_BASE7_FINISH], [TASK_BASE8_FINISH], [T"& _
                "ASK_BASE9_FINISH], [TASK_BASE10_FINISH], [TASK_BASE_WORK], [TASK_BASE1_WORK], [T"& _
                "ASK_BASE2_WORK], [TASK_BASE3_WORK], [TASK_BASE4_WORK], [TASK_BASE5_WORK], [TASK_"& _
                "BASE6_WORK], [TASK_BASE7_WORK], [TASK_BASE8_WORK], [TASK_BASE9_WORK], [TASK_BASE"& _
                "10_WORK], [TASK_BASE_COST], [TASK_BASE1_COST], [TASK_BASE2_COST], [TASK_BASE3_CO"& _
                "ST], [TASK_BASE4_COST], [TASK_BASE5_COST], [TASK_BASE6_COST], [TASK_BASE7_COST],"& _
                " [TASK_BASE8_COST], [TASK_BASE9_COST], [TASK_BASE10_COST], [TASK_BASE_BUDGET_COS"& _
                "T], [TASK_BASE1_BUDGET_COST], [TASK_BASE2_BUDGET_COST], [TASK_BASE3_BUDGET_COST]"& _
                ", [TASK_BASE4_BUDGET_COST], [TASK_BASE5_BUDGET_COST], [TASK_BASE6_BUDGET_COST], "& _
                "[TASK_BASE7_BUDGET_COST], [TASK_BASE8_BUDGET_COST], [TASK_BASE9_BUDGET_COST], [T"& _
                "ASK_BASE10_BUDGET_COST], [TASK_BASE_BUDGET_WORK], [TASK_BASE1_BUDGET_WORK], [TAS"& _
                "K_BASE2_BUDGET_WORK], [TASK_BASE3_BUDGET_WORK], [TASK_BASE4_BUDGET_WORK], [TASK_"& _
                "BASE5_BUDGET_WORK], [TASK_BASE6_BUDGET_WORK], [TASK_BASE7_BUDGET_WORK], [TASK_BA"& _
                "SE8_BUDGET_WORK], [TASK_BASE9_BUDGET_WORK], [TASK_BASE10_BUDGET_WORK], [TASK_BAS"& _
                "E_FIXED_COST], [TASK_BASE1_FIXED_COST], [TASK_BASE2_FIXED_COST], [TASK_BASE3_FIX"& _
                "ED_COST], [TASK_BASE4_FIXED_COST], [TASK_BASE5_FIXED_COST], [TASK_BASE6_FIXED_CO"& _
                "ST], [TASK_BASE7_FIXED_COST], [TASK_BASE8_FIXED_COST], [TASK_BASE9_FIXED_COST], "& _
                "[TASK_BASE10_FIXED_COST], [TASK_BASE_FIXED_COST_ACCRUAL], [TASK_BASE1_FIXED_COST"& _
                "_ACCRUAL], [TASK_BASE2_FIXED_COST_ACCRUAL], [TASK_BASE3_FIXED_COST_ACCRUAL], [TA"& _
                "SK_BASE4_FIXED_COST_ACCRUAL], [TASK_BASE5_FIXED_COST_ACCRUAL], [TASK_BASE6_FIXED"& _
                "_COST_ACCRUAL], [TASK_BASE7_FIXED_COST_ACCRUAL], [TASK_BASE8_FIXED_COST_ACCRUAL]"& _
                ", [TASK_BASE9_FIXED_COST_ACCRUAL], [TASK_BASE10_FIXED_COST_ACCRUAL], [TASK_BASE_"& _
                "DELIVERABLE_START], [TASK_BASE1_DELIVERABLE_START], [TASK_BASE2_DELIVERABLE_STAR"& _
                "T], [TASK_BASE3_DELIVERABLE_START], [TASK_BASE4_DELIVERABLE_START], [TASK_BASE5_"& _
                "DELIVERABLE_START], [TASK_BASE6_DELIVERABLE_START], [TASK_BASE7_DELIVERABLE_STAR"& _
                "T], [TASK_BASE8_DELIVERABLE_START], [TASK_BASE9_DELIVERABLE_START], [TASK_BASE10"& _
                "_DELIVERABLE_START], [TASK_BASE_DELIVERABLE_FINISH], [TASK_BASE1_DELIVERABLE_FIN"& _
                "ISH], [TASK_BASE2_DELIVERABLE_FINISH], [TASK_BASE3_DELIVERABLE_FINISH], [TASK_BA"& _
                "SE4_DELIVERABLE_FINISH], [TASK_BASE5_DELIVERABLE_FINISH], [TASK_BASE6_DELIVERABL"& _
                "E_FINISH], [TASK_BASE7_DELIVERABLE_FINISH], [TASK_BASE8_DELIVERABLE_FINISH], [TA"& _
                "SK_BASE9_DELIVERABLE_FINISH], [TASK_BASE10_DELIVERABLE_FINISH], [TASK_OUTLINECOD"& _
                "E1_GUID], [TASK_OUTLINECODE2_GUID], [TASK_OUTLINECODE3_GUID], [TASK_OUTLINECODE4"& _
                "_GUID], [TASK_OUTLINECODE5_GUID], [TASK_OUTLINECODE6_GUID], [TASK_OUTLINECODE7_G"& _
                "UID], [TASK_OUTLINECODE8_GUID], [TASK_OUTLINECODE9_GUID], [TASK_OUTLINECODE10_GU"& _
                "ID], [TASK_DEADLINE], [TASK_NOTES], [TASK_IS_MILESTONE], [TASK_IS_SUMMARY], [TAS"& _
                "K_IS_SUBPROJ], [change_flag], [TASK_IS_OVERALLOCATED], [TASK_IS_CRITICAL], [TASK"& _
                "_IGNORES_RES_CALENDAR], [TASK_IS_EFFORT_DRIVEN], [TASK_IS_EXTERNAL], [TASK_IS_MA"& _
                "NUALLY_SCHEDULED], [TASK_IS_ACTIVE], [TASK_IS_MARKED], [TASK_OVERTIME_COST], [TA"& _
                "SK_ACT_OVERTIME_COST], [TASK_OVERTIME_WORK], [TASK_ACT_OVERTIME_WORK], [TASK_IND"& _
                "EX], [TASK_DUR_VARIANCE], [TASK_START_VARIANCE], [TASK_FINISH_VARIANCE], [TASK_C"& _
                "OST_VARIANCE], [TASK_WORK_VARIANCE], [TASK_DELIVERABLE_START], [TASK_DELIVERABLE"& _
                "_FINISH], [TASK_BUDGET_COST], [TASK_BUDGET_WORK], [TASK_PRIORITY], [TASK_ACWP], "& _
                "[TASK_BCWP], [TASK_BCWS], [TASK_SPI], [TASK_TCPI], [TASK_VAC], [TASK_EAC], [TASK"& _
                "_CV], [TASK_CPI], [TASK_SV], [TASK_EARLY_START], [TASK_EARLY_FINISH], [TASK_LATE"& _
                "_START], [TASK_LATE_FINISH], [TASK_LEVELING_DELAY], [TASK_HYPERLINK], [TASK_HYPE"& _
                "RLINK_ADDRESS], [TASK_HYPERLINK_SUBADDRESS], [TASK_TOTAL_SLACK], [TASK_FREE_SLAC"& _
                "K]) VALUES (@PROJ_ID, @TASK_UID, @TASK_ID, @TASK_PARENT_UID, @TASK_GUID, @TASK_P"& _
                "ARENT_GUID, @TASK_START_DATE, @TASK_FINISH_DATE, @TASK_WBS, @TASK_NAME, @TASK_RE"& _
                "S_NAME, @TASK_OUTLINE_LEVEL, @TASK_OUTLINE_NUM, @TASK_PCT_COMP, @TASK_PCT_WORK_C"& _
                "OMP, @TASK_PHY_PCT_COMP, @TASK_ACT_START, @TASK_ACT_FINISH, @TASK_WORK, @TASK_AC"& _
                "T_WORK, @TASK_REM_WORK, @TASK_ACT_DUR, @TASK_REM_DUR, @TASK_FIXED_COST, @TASK_DU"& _
                "R, @TASK_DUR1, @TASK_DUR2, @TASK_DUR3, @TASK_DUR4, @TASK_DUR5, @TASK_DUR6, @TASK"& _
                "_DUR7, @TASK_DUR8, @TASK_DUR9, @TASK_DUR10, @TASK_COST, @TASK_COST1, @TASK_COST2"& _
                ", @TASK_COST3, @TASK_COST4, @TASK_COST5, @TASK_COST6, @TASK_COST7, @TASK_COST8, "& _
                "@TASK_COST9, @TASK_COST10, @TASK_FLAG1, @TASK_FLAG2, @TASK_FLAG3, @TASK_FLAG4, @"& _
                "TASK_FLAG5, @TASK_FLAG6, @TASK_FLAG7, @TASK_FLAG8, @TASK_FLAG9, @TASK_FLAG10, @T"& _
                "ASK_FLAG11, @TASK_FLAG12, @TASK_FLAG13, @TASK_FLAG14, @TASK_FLAG15, @TASK_FLAG16"& _
                ", @TASK_FLAG17, @TASK_FLAG18, @TASK_FLAG19, @TASK_FLAG20, @TASK_NUM1, @TASK_NUM2"& _
                ", @TASK_NUM3, @TASK_NUM4, @TASK_NUM5, @TASK_NUM6, @TASK_NUM7, @TASK_NUM8, @TASK_"& _
                "NUM9, @TASK_NUM10, @TASK_NUM11, @TASK_NUM12, @TASK_NUM13, @TASK_NUM14, @TASK_NUM"& _
                "15, @TASK_NUM16, @TASK_NUM17, @TASK_NUM18, @TASK_NUM19, @TASK_NUM20, @TASK_DATE1"& _
                ", @TASK_DATE2, @TASK_DATE3, @TASK_DATE4, @TASK_DATE5, @TASK_DATE6, @TASK_DATE7, "& _
                "@TASK_DATE8, @TASK_DATE9, @TASK_DATE10, @TASK_TEXT1, @TASK_TEXT2, @TASK_TEXT3, @"& _
                "TASK_TEXT4, @TASK_TEXT5, @TASK_TEXT6, @TASK_TEXT7, @TASK_TEXT8, @TASK_TEXT9, @TA"& _
                "SK_TEXT10, @TASK_TEXT11, @TASK_TEXT12, @TASK_TEXT13, @TASK_TEXT14, @TASK_TEXT15,"& _
                " @TASK_TEXT16, @TASK_TEXT17, @TASK_TEXT18, @TASK_TEXT19, @TASK_TEXT20, @TASK_TEX"& _
                "T21, @TASK_TEXT22, @TASK_TEXT23, @TASK_TEXT24, @TASK_TEXT25, @TASK_TEXT26, @TASK"& _
                "_TEXT27, @TASK_TEXT28, @TASK_TEXT29, @TASK_TEXT30, @TASK_BASE_DUR, @TASK_BASE1_D"& _
                "UR, @TASK_BASE2_DUR, @TASK_BASE3_DUR, @TASK_BASE4_DUR, @TASK_BASE5_DUR, @TASK_BA"& _
                "SE6_DUR, @TASK_BASE7_DUR, @TASK_BASE8_DUR, @TASK_BASE9_DUR, @TASK_BASE10_DUR, @T"& _
                "ASK_BASE_START, @TASK_BASE1_START, @TASK_BASE2_START, @TASK_BASE3_START, @TASK_B"& _
                "ASE4_START, @TASK_BASE5_START, @TASK_BASE6_START, @TASK_BASE7_START, @TASK_BASE8"& _
                "_START, @TASK_BASE9_START, @TASK_BASE10_START, @TASK_BASE_FINISH, @TASK_BASE1_FI"& _
                "NISH, @TASK_BASE2_FINISH, @TASK_BASE3_FINISH, @TASK_BASE4_FINISH, @TASK_BASE5_FI"& _
                "NISH, @TASK_BASE6_FINISH, @TASK_BASE7_FINISH, @TASK_BASE8_FINISH, @TASK_BASE9_FI"& _
                "NISH, @TASK_BASE10_FINISH, @TASK_BASE_WORK, @TASK_BASE1_WORK, @TASK_BASE2_WORK, "& _
                "@TASK_BASE3_WORK, @TASK_BASE4_WORK, @TASK_BASE5_WORK, @TASK_BASE6_WORK, @TASK_BA"& _
                "SE7_WORK, @TASK_BASE8_WORK, @TASK_BASE9_WORK, @TASK_BASE10_WORK, @TASK_BASE_COST"& _
                ", @TASK_BASE1_COST, @TASK_BASE2_COST, @TASK_BASE3_COST, @TASK_BASE4_COST, @TASK_"& _
                "BASE5_COST, @TASK_BASE6_COST, @TASK_BASE7_COST, @TASK_BASE8_COST, @TASK_BASE9_CO"& _
                "ST, @TASK_BASE10_COST, @TASK_BASE_BUDGET_COST, @TASK_BASE1_BUDGET_COST, @TASK_BA"& _
                "SE2_BUDGET_COST, @TASK_BASE3_BUDGET_COST, @TASK_BASE4_BUDGET_COST, @TASK_BASE5_B"& _
                "UDGET_COST, @TASK_BASE6_BUDGET_COST, @TASK_BASE7_BUDGET_COST, @TASK_BASE8_BUDGET"& _
                "_COST, @TASK_BASE9_BUDGET_COST, @TASK_BASE10_BUDGET_COST, @TASK_BASE_BUDGET_WORK"& _
                ", @TASK_BASE1_BUDGET_WORK, @TASK_BASE2_BUDGET_WORK, @TASK_BASE3_BUDGET_WORK, @TA"& _
                "SK_BASE4_BUDGET_WORK, @TASK_BASE5_BUDGET_WORK, @TASK_BASE6_BUDGET_WORK, @TASK_BA"& _
                "SE7_BUDGET_WORK, @TASK_BASE8_BUDGET_WORK, @TASK_BASE9_BUDGET_WORK, @TASK_BASE10_"& _
                "BUDGET_WORK, @TASK_BASE_FIXED_COST, @TASK_BASE1_FIXED_COST, @TASK_BASE2_FIXED_CO"& _
                "ST, @TASK_BASE3_FIXED_COST, @TASK_BASE4_FIXED_COST, @TASK_BASE5_FIXED_COST, @TAS"& _
                "K_BASE6_FIXED_COST, @TASK_BASE7_FIXED_COST, @TASK_BASE8_FIXED_COST, @TASK_BASE9_"& _
                "FIXED_COST, @TASK_BASE10_FIXED_COST, @TASK_BASE_FIXED_COST_ACCRUAL, @TASK_BASE1_"& _
                "FIXED_COST_ACCRUAL, @TASK_BASE2_FIXED_COST_ACCRUAL, @TASK_BASE3_FIXED_COST_ACCRU"& _
                "AL, @TASK_BASE4_FIXED_COST_ACCRUAL, @TASK_BASE5_FIXED_COST_ACCRUAL, @TASK_BASE6_"& _
                "FIXED_COST_ACCRUAL, @TASK_BASE7_FIXED_COST_ACCRUAL, @TASK_BASE8_FIXED_COST_ACCRU"& _
                "AL, @TASK_BASE9_FIXED_COST_ACCRUAL, @TASK_BASE10_FIXED_COST_ACCRUAL, @TASK_BASE_"& _
                "DELIVERABLE_START, @TASK_BASE1_DELIVERABLE_START, @TASK_BASE2_DELIVERABLE_START,"& _
                " @TASK_BASE3_DELIVERABLE_START, @TASK_BASE4_DELIVERABLE_START, @TASK_BASE5_DELIV"& _
                "ERABLE_START, @TASK_BASE6_DELIVERABLE_START, @TASK_BASE7_DELIVERABLE_START, @TAS"& _
                "K_BASE8_DELIVERABLE_START, @TASK_BASE9_DELIVERABLE_START, @TASK_BASE10_DELIVERAB"& _
                "LE_START, @TASK_BASE_DELIVERABLE_FINISH, @TASK_BASE1_DELIVERABLE_FINISH, @TASK_B"& _
                "ASE2_DELIVERABLE_FINISH, @TASK_BASE3_DELIVERABLE_FINISH, @TASK_BASE4_DELIVERABLE"& _
                "_FINISH, @TASK_BASE5_DELIVERABLE_FINISH, @TASK_BASE6_DELIVERABLE_FINISH, @TASK_B"& _
                "ASE7_DELIVERABLE_FINISH, @TASK_BASE8_DELIVERABLE_FINISH, @TASK_BASE9_DELIVERABLE"& _
                "_FINISH, @TASK_BASE10_DELIVERABLE_FINISH, @TASK_OUTLINECODE1_GUID, @TASK_OUTLINE"& _
                "CODE2_GUID, @TASK_OUTLINECODE3_GUID, @TASK_OUTLINECODE4_GUID, @TASK_OUTLINECODE5"& _
                "_GUID, @TASK_OUTLINECODE6_GUID, @TASK_OUTLINECODE7_GUID, @TASK_OUTLINECODE8_GUID"& _
                ", @TASK_OUTLINECODE9_GUID, @TASK_OUTLINECODE10_GUID, @TASK_DEADLINE, @TASK_NOTES"& _
                ", @TASK_IS_MILESTONE, @TASK_IS_SUMMARY, @TASK_IS_SUBPROJ, @change_flag, @TASK_IS"& _
                "_OVERALLOCATED, @TASK_IS_CRITICAL, @TASK_IGNORES_RES_CALENDAR, @TASK_IS_EFFORT_D"& _
                "RIVEN, @TASK_IS_EXTERNAL, @TASK_IS_MANUALLY_SCHEDULED, @TASK_IS_ACTIVE, @TASK_IS"& _
                "_MARKED, @TASK_OVERTIME_COST, @TASK_ACT_OVERTIME_COST, @TASK_OVERTIME_WORK, @TAS"& _
                "K_ACT_OVERTIME_WORK, @TASK_INDEX, @TASK_DUR_VARIANCE, @TASK_START_VARIANCE, @TAS"& _
                "K_FINISH_VARIANCE, @TASK_COST_VARIANCE, @TASK_WORK_VARIANCE, @TASK_DELIVERABLE_S"& _
                "TART, @TASK_DELIVERABLE_FINISH, @TASK_BUDGET_COST, @TASK_BUDGET_WORK, @TASK_PRIO"& _
                "RITY, @TASK_ACWP, @TASK_BCWP, @TASK_BCWS, @TASK_SPI, @TASK_TCPI, @TASK_VAC, @TAS"& _
                "K_EAC, @TASK_CV, @TASK_CPI, @TASK_SV, @TASK_EARLY_START, @TASK_EARLY_FINISH, @TA"& _
                "SK_LATE_START, @TASK_LATE_FINISH, @TASK_LEVELING_DELAY, @TASK_HYPERLINK, @TASK_H"& _
                "YPERLINK_ADDRESS, @TASK_HYPERLINK_SUBADDRESS, @TASK_TOTAL_SLACK, @TASK_FREE_SLAC"& _
                "K)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJ_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PARENT_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PARENT_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PARENT_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PARENT_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_START_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_START_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FINISH_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FINISH_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_WBS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_RES_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_RES_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINE_LEVEL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINE_LEVEL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINE_NUM", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINE_NUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PCT_COMP", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PCT_COMP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PCT_WORK_COMP", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PCT_WORK_COMP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PHY_PCT_COMP", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PHY_PCT_COMP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_REM_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_REM_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_REM_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_REM_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM19", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM20", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE6", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE7", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE8", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE10", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT17", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT18", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT19", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT20", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT21", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT21", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT22", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT22", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT23", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT23", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT24", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT24", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT25", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT25", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT26", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT26", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT27", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT27", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT28", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT28", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT29", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT29", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT30", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT30", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE1_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE1_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE2_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE2_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE3_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE3_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE4_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE4_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE5_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE5_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE6_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE6_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE7_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE7_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE8_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE8_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE9_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE9_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE10_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE10_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DEADLINE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DEADLINE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NOTES", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NOTES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_MILESTONE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MILESTONE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_SUMMARY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_SUMMARY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_SUBPROJ", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_SUBPROJ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@change_flag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "change_flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_OVERALLOCATED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_OVERALLOCATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_CRITICAL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_CRITICAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IGNORES_RES_CALENDAR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IGNORES_RES_CALENDAR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_EFFORT_DRIVEN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_EFFORT_DRIVEN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_EXTERNAL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_EXTERNAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_MANUALLY_SCHEDULED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MANUALLY_SCHEDULED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_ACTIVE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_ACTIVE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_MARKED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MARKED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OVERTIME_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OVERTIME_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_OVERTIME_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_OVERTIME_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OVERTIME_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OVERTIME_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_OVERTIME_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_OVERTIME_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_INDEX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_INDEX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_START_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_START_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FINISH_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FINISH_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_WORK_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WORK_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PRIORITY", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PRIORITY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BCWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BCWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BCWS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BCWS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_SPI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_SPI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TCPI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TCPI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_VAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_VAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_EAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_CV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_CV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_CPI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_CPI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_SV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_SV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_EARLY_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EARLY_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_EARLY_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EARLY_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_LATE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LATE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_LATE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LATE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_LEVELING_DELAY", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LEVELING_DELAY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_HYPERLINK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_HYPERLINK_ADDRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK_ADDRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_HYPERLINK_SUBADDRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK_SUBADDRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TOTAL_SLACK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TOTAL_SLACK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FREE_SLACK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FREE_SLACK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [msp].[TASKS] SET [PROJ_ID] = @PROJ_ID, [TASK_UID] = @TASK_UID, [TASK_ID]"& _
                " = @TASK_ID, [TASK_PARENT_UID] = @TASK_PARENT_UID, [TASK_GUID] = @TASK_GUID, [TA"& _
                "SK_PARENT_GUID] = @TASK_PARENT_GUID, [TASK_START_DATE] = @TASK_START_DATE, [TASK"& _
                "_FINISH_DATE] = @TASK_FINISH_DATE, [TASK_WBS] = @TASK_WBS, [TASK_NAME] = @TASK_N"& _
                "AME, [TASK_RES_NAME] = @TASK_RES_NAME, [TASK_OUTLINE_LEVEL] = @TASK_OUTLINE_LEVE"& _
                "L, [TASK_OUTLINE_NUM] = @TASK_OUTLINE_NUM, [TASK_PCT_COMP] = @TASK_PCT_COMP, [TA"& _
                "SK_PCT_WORK_COMP] = @TASK_PCT_WORK_COMP, [TASK_PHY_PCT_COMP] = @TASK_PHY_PCT_COM"& _
                "P, [TASK_ACT_START] = @TASK_ACT_START, [TASK_ACT_FINISH] = @TASK_ACT_FINISH, [TA"& _
                "SK_WORK] = @TASK_WORK, [TASK_ACT_WORK] = @TASK_ACT_WORK, [TASK_REM_WORK] = @TASK"& _
                "_REM_WORK, [TASK_ACT_DUR] = @TASK_ACT_DUR, [TASK_REM_DUR] = @TASK_REM_DUR, [TASK"& _
                "_FIXED_COST] = @TASK_FIXED_COST, [TASK_DUR] = @TASK_DUR, [TASK_DUR1] = @TASK_DUR"& _
                "1, [TASK_DUR2] = @TASK_DUR2, [TASK_DUR3] = @TASK_DUR3, [TASK_DUR4] = @TASK_DUR4,"& _
                " [TASK_DUR5] = @TASK_DUR5, [TASK_DUR6] = @TASK_DUR6, [TASK_DUR7] = @TASK_DUR7, ["& _
                "TASK_DUR8] = @TASK_DUR8, [TASK_DUR9] = @TASK_DUR9, [TASK_DUR10] = @TASK_DUR10, ["& _
                "TASK_COST] = @TASK_COST, [TASK_COST1] = @TASK_COST1, [TASK_COST2] = @TASK_COST2,"& _
                " [TASK_COST3] = @TASK_COST3, [TASK_COST4] = @TASK_COST4, [TASK_COST5] = @TASK_CO"& _
                "ST5, [TASK_COST6] = @TASK_COST6, [TASK_COST7] = @TASK_COST7, [TASK_COST8] = @TAS"& _
                "K_COST8, [TASK_COST9] = @TASK_COST9, [TASK_COST10] = @TASK_COST10, [TASK_FLAG1] "& _
                "= @TASK_FLAG1, [TASK_FLAG2] = @TASK_FLAG2, [TASK_FLAG3] = @TASK_FLAG3, [TASK_FLA"& _
                "G4] = @TASK_FLAG4, [TASK_FLAG5] = @TASK_FLAG5, [TASK_FLAG6] = @TASK_FLAG6, [TASK"& _
                "_FLAG7] = @TASK_FLAG7, [TASK_FLAG8] = @TASK_FLAG8, [TASK_FLAG9] = @TASK_FLAG9, ["& _
                "TASK_FLAG10] = @TASK_FLAG10, [TASK_FLAG11] = @TASK_FLAG11, [TASK_FLAG12] = @TASK"& _
                "_FLAG12, [TASK_FLAG13] = @TASK_FLAG13, [TASK_FLAG14] = @TASK_FLAG14, [TASK_FLAG1"& _
                "5] = @TASK_FLAG15, [TASK_FLAG16] = @TASK_FLAG16, [TASK_FLAG17] = @TASK_FLAG17, ["& _
                "TASK_FLAG18] = @TASK_FLAG18, [TASK_FLAG19] = @TASK_FLAG19, [TASK_FLAG20] = @TASK"& _
                "_FLAG20, [TASK_NUM1] = @TASK_NUM1, [TASK_NUM2] = @TASK_NUM2, [TASK_NUM3] = @TASK"& _
                "_NUM3, [TASK_NUM4] = @TASK_NUM4, [TASK_NUM5] = @TASK_NUM5, [TASK_NUM6] = @TASK_N"& _
                "UM6, [TASK_NUM7] = @TASK_NUM7, [TASK_NUM8] = @TASK_NUM8, [TASK_NUM9] = @TASK_NUM"& _
                "9, [TASK_NUM10] = @TASK_NUM10, [TASK_NUM11] = @TASK_NUM11, [TASK_NUM12] = @TASK_"& _
                "NUM12, [TASK_NUM13] = @TASK_NUM13, [TASK_NUM14] = @TASK_NUM14, [TASK_NUM15] = @T"& _
                "ASK_NUM15, [TASK_NUM16] = @TASK_NUM16, [TASK_NUM17] = @TASK_NUM17, [TASK_NUM18] "& _
                "= @TASK_NUM18, [TASK_NUM19] = @TASK_NUM19, [TASK_NUM20] = @TASK_NUM20, [TASK_DAT"& _
                "E1] = @TASK_DATE1, [TASK_DATE2] = @TASK_DATE2, [TASK_DATE3] = @TASK_DATE3, [TASK"& _
                "_DATE4] = @TASK_DATE4, [TASK_DATE5] = @TASK_DATE5, [TASK_DATE6] = @TASK_DATE6, ["& _
                "TASK_DATE7] = @TASK_DATE7, [TASK_DATE8] = @TASK_DATE8, [TASK_DATE9] = @TASK_DATE"& _
                "9, [TASK_DATE10] = @TASK_DATE10, [TASK_TEXT1] = @TASK_TEXT1, [TASK_TEXT2] = @TAS"& _
                "K_TEXT2, [TASK_TEXT3] = @TASK_TEXT3, [TASK_TEXT4] = @TASK_TEXT4, [TASK_TEXT5] = "& _
                "@TASK_TEXT5, [TASK_TEXT6] = @TASK_TEXT6, [TASK_TEXT7] = @TASK_TEXT7, [TASK_TEXT8"& _
                "] = @TASK_TEXT8, [TASK_TEXT9] = @TASK_TEXT9, [TASK_TEXT10] = @TASK_TEXT10, [TASK"& _
                "_TEXT11] = @TASK_TEXT11, [TASK_TEXT12] = @TASK_TEXT12, [TASK_TEXT13] = @TASK_TEX"& _
                "T13, [TASK_TEXT14] = @TASK_TEXT14, [TASK_TEXT15] = @TASK_TEXT15, [TASK_TEXT16] ="& _
                " @TASK_TEXT16, [TASK_TEXT17] = @TASK_TEXT17, [TASK_TEXT18] = @TASK_TEXT18, [TASK"& _
                "_TEXT19] = @TASK_TEXT19, [TASK_TEXT20] = @TASK_TEXT20, [TASK_TEXT21] = @TASK_TEX"& _
                "T21, [TASK_TEXT22] = @TASK_TEXT22, [TASK_TEXT23] = @TASK_TEXT23, [TASK_TEXT24] ="& _
                " @TASK_TEXT24, [TASK_TEXT25] = @TASK_TEXT25, [TASK_TEXT26] = @TASK_TEXT26, [TASK"& _
                "_TEXT27] = @TASK_TEXT27, [TASK_TEXT28] = @TASK_TEXT28, [TASK_TEXT29] = @TASK_TEX"& _
                "T29, [TASK_TEXT30] = @TASK_TEXT30, [TASK_BASE_DUR] = @TASK_BASE_DUR, [TASK_BASE1"& _
                "_DUR] = @TASK_BASE1_DUR, [TASK_BASE2_DUR] = @TASK_BASE2_DUR, [TASK_BASE3_DUR] = "& _
                "@TASK_BASE3_DUR, [TASK_BASE4_DUR] = @TASK_BASE4_DUR, [TASK_BASE5_DUR] = @TASK_BA"& _
                "SE5_DUR, [TASK_BASE6_DUR] = @TASK_BASE6_DUR, [TASK_BASE7_DUR] = @TASK_BASE7_DUR,"& _
                " [TASK_BASE8_DUR] = @TASK_BASE8_DUR, [TASK_BASE9_DUR] = @TASK_BASE9_DUR, [TASK_B"& _
                "ASE10_DUR] = @TASK_BASE10_DUR, [TASK_BASE_START] = @TASK_BASE_START, [TASK_BASE1"& _
                "_START] = @TASK_BASE1_START, [TASK_BASE2_START] = @TASK_BASE2_START, [TASK_BASE3"& _
                "_START] = @TASK_BASE3_START, [TASK_BASE4_START] = @TASK_BASE4_START, [TASK_BASE5"& _
                "_START] = @TASK_BASE5_START, [TASK_BASE6_START] = @TASK_BASE6_START, [TASK_BASE7"& _
                "_START] = @TASK_BASE7_START, [TASK_BASE8_START] = @TASK_BASE8_START, [TASK_BASE9"& _
                "_START] = @TASK_BASE9_START, [TASK_BASE10_START] = @TASK_BASE10_START, [TASK_BAS"& _
                "E_FINISH] = @TASK_BASE_FINISH, [TASK_BASE1_FINISH] = @TASK_BASE1_FINISH, [TASK_B"& _
                "ASE2_FINISH] = @TASK_BASE2_FINISH, [TASK_BASE3_FINISH] = @TASK_BASE3_FINISH, [TA"& _
                "SK_BASE4_FINISH] = @TASK_BASE4_FINISH, [TASK_BASE5_FINISH] = @TASK_BASE5_FINISH,"& _
                " [TASK_BASE6_FINISH] = @TASK_BASE6_FINISH, [TASK_BASE7_FINISH] = @TASK_BASE7_FIN"& _
                "ISH, [TASK_BASE8_FINISH] = @TASK_BASE8_FINISH, [TASK_BASE9_FINISH] = @TASK_BASE9"& _
                "_FINISH, [TASK_BASE10_FINISH] = @TASK_BASE10_FINISH, [TASK_BASE_WORK] = @TASK_BA"& _
                "SE_WORK, [TASK_BASE1_WORK] = @TASK_BASE1_WORK, [TASK_BASE2_WORK] = @TASK_BASE2_W"& _
                "ORK, [TASK_BASE3_WORK] = @TASK_BASE3_WORK, [TASK_BASE4_WORK] = @TASK_BASE4_WORK,"& _
                " [TASK_BASE5_WORK] = @TASK_BASE5_WORK, [TASK_BASE6_WORK] = @TASK_BASE6_WORK, [TA"& _
                "SK_BASE7_WORK] = @TASK_BASE7_WORK, [TASK_BASE8_WORK] = @TASK_BASE8_WORK, [TASK_B"& _
                "ASE9_WORK] = @TASK_BASE9_WORK, [TASK_BASE10_WORK] = @TASK_BASE10_WORK, [TASK_BAS"& _
                "E_COST] = @TASK_BASE_COST, [TASK_BASE1_COST] = @TASK_BASE1_COST, [TASK_BASE2_COS"& _
                "T] = @TASK_BASE2_COST, [TASK_BASE3_COST] = @TASK_BASE3_COST, [TASK_BASE4_COST] ="& _
                " @TASK_BASE4_COST, [TASK_BASE5_COST] = @TASK_BASE5_COST, [TASK_BASE6_COST] = @TA"& _
                "SK_BASE6_COST, [TASK_BASE7_COST] = @TASK_BASE7_COST, [TASK_BASE8_COST] = @TASK_B"& _
                "ASE8_COST, [TASK_BASE9_COST] = @TASK_BASE9_COST, [TASK_BASE10_COST] = @TASK_BASE"& _
                "10_COST, [TASK_BASE_BUDGET_COST] = @TASK_BASE_BUDGET_COST, [TASK_BASE1_BUDGET_CO"& _
                "ST] = @TASK_BASE1_BUDGET_COST, [TASK_BASE2_BUDGET_COST] = @TASK_BASE2_BUDGET_COS"& _
                "T, [TASK_BASE3_BUDGET_COST] = @TASK_BASE3_BUDGET_COST, [TASK_BASE4_BUDGET_COST] "& _
                "= @TASK_BASE4_BUDGET_COST, [TASK_BASE5_BUDGET_COST] = @TASK_BASE5_BUDGET_COST, ["& _
                "TASK_BASE6_BUDGET_COST] = @TASK_BASE6_BUDGET_COST, [TASK_BASE7_BUDGET_COST] = @T"& _
                "ASK_BASE7_BUDGET_COST, [TASK_BASE8_BUDGET_COST] = @TASK_BASE8_BUDGET_COST, [TASK"& _
                "_BASE9_BUDGET_COST] = @TASK_BASE9_BUDGET_COST, [TASK_BASE10_BUDGET_COST] = @TASK"& _
                "_BASE10_BUDGET_COST, [TASK_BASE_BUDGET_WORK] = @TASK_BASE_BUDGET_WORK, [TASK_BAS"& _
                "E1_BUDGET_WORK] = @TASK_BASE1_BUDGET_WORK, [TASK_BASE2_BUDGET_WORK] = @TASK_BASE"& _
                "2_BUDGET_WORK, [TASK_BASE3_BUDGET_WORK] = @TASK_BASE3_BUDGET_WORK, [TASK_BASE4_B"& _
                "UDGET_WORK] = @TASK_BASE4_BUDGET_WORK, [TASK_BASE5_BUDGET_WORK] = @TASK_BASE5_BU"& _
                "DGET_WORK, [TASK_BASE6_BUDGET_WORK] = @TASK_BASE6_BUDGET_WORK, [TASK_BASE7_BUDGE"& _
                "T_WORK] = @TASK_BASE7_BUDGET_WORK, [TASK_BASE8_BUDGET_WORK] = @TASK_BASE8_BUDGET"& _
                "_WORK, [TASK_BASE9_BUDGET_WORK] = @TASK_BASE9_BUDGET_WORK, [TASK_BASE10_BUDGET_W"& _
                "ORK] = @TASK_BASE10_BUDGET_WORK, [TASK_BASE_FIXED_COST] = @TASK_BASE_FIXED_COST,"& _
                " [TASK_BASE1_FIXED_COST] = @TASK_BASE1_FIXED_COST, [TASK_BASE2_FIXED_COST] = @TA"& _
                "SK_BASE2_FIXED_COST, [TASK_BASE3_FIXED_COST] = @TASK_BASE3_FIXED_COST, [TASK_BAS"& _
                "E4_FIXED_COST] = @TASK_BASE4_FIXED_COST, [TASK_BASE5_FIXED_COST] = @TASK_BASE5_F"& _
                "IXED_COST, [TASK_BASE6_FIXED_COST] = @TASK_BASE6_FIXED_COST, [TASK_BASE7_FIXED_C"& _
                "OST] = @TASK_BASE7_FIXED_COST, [TASK_BASE8_FIXED_COST] = @TASK_BASE8_FIXED_COST,"& _
                " [TASK_BASE9_FIXED_COST] = @TASK_BASE9_FIXED_COST, [TASK_BASE10_FIXED_COST] = @T"& _
                "ASK_BASE10_FIXED_COST, [TASK_BASE_FIXED_COST_ACCRUAL] = @TASK_BASE_FIXED_COST_AC"& _
                "CRUAL, [TASK_BASE1_FIXED_COST_ACCRUAL] = @TASK_BASE1_FIXED_COST_ACCRUAL, [TASK_B"& _
                "ASE2_FIXED_COST_ACCRUAL] = @TASK_BASE2_FIXED_COST_ACCRUAL, [TASK_BASE3_FIXED_COS"& _
                "T_ACCRUAL] = @TASK_BASE3_FIXED_COST_ACCRUAL, [TASK_BASE4_FIXED_COST_ACCRUAL] = @"& _
                "TASK_BASE4_FIXED_COST_ACCRUAL, [TASK_BASE5_FIXED_COST_ACCRUAL] = @TASK_BASE5_FIX"& _
                "ED_COST_ACCRUAL, [TASK_BASE6_FIXED_COST_ACCRUAL] = @TASK_BASE6_FIXED_COST_ACCRUA"& _
                "L, [TASK_BASE7_FIXED_COST_ACCRUAL] = @TASK_BASE7_FIXED_COST_ACCRUAL, [TASK_BASE8"& _
                "_FIXED_COST_ACCRUAL] = @TASK_BASE8_FIXED_COST_ACCRUAL, [TASK_BASE9_FIXED_COST_AC"& _
                "CRUAL] = @TASK_BASE9_FIXED_COST_ACCRUAL, [TASK_BASE10_FIXED_COST_ACCRUAL] = @TAS"& _
                "K_BASE10_FIXED_COST_ACCRUAL, [TASK_BASE_DELIVERABLE_START] = @TASK_BASE_DELIVERA"& _
                "BLE_START, [TASK_BASE1_DELIVERABLE_START] = @TASK_BASE1_DELIVERABLE_START, [TASK"& _
                "_BASE2_DELIVERABLE_START] = @TASK_BASE2_DELIVERABLE_START, [TASK_BASE3_DELIVERAB"& _
                "LE_START] = @TASK_BASE3_DELIVERABLE_START, [TASK_BASE4_DELIVERABLE_START] = @TAS"& _
                "K_BASE4_DELIVERABLE_START, [TASK_BASE5_DELIVERABLE_START] = @TASK_BASE5_DELIVERA"& _
                "BLE_START, [TASK_BASE6_DELIVERABLE_START] = @TASK_BASE6_DELIVERABLE_START, [TASK"& _
                "_BASE7_DELIVERABLE_START] = @TASK_BASE7_DELIVERABLE_START, [TASK_BASE8_DELIVERAB"& _
                "LE_START] = @TASK_BASE8_DELIVERABLE_START, [TASK_BASE9_DELIVERABLE_START] = @TAS"& _
                "K_BASE9_DELIVERABLE_START, [TASK_BASE10_DELIVERABLE_START] = @TASK_BASE10_DELIVE"& _
                "RABLE_START, [TASK_BASE_DELIVERABLE_FINISH] = @TASK_BASE_DELIVERABLE_FINISH, [TA"& _
                "SK_BASE1_DELIVERABLE_FINISH] = @TASK_BASE1_DELIVERABLE_FINISH, [TASK_BASE2_DELIV"& _
                "ERABLE_FINISH] = @TASK_BASE2_DELIVERABLE_FINISH, [TASK_BASE3_DELIVERABLE_FINISH]"& _
                " = @TASK_BASE3_DELIVERABLE_FINISH, [TASK_BASE4_DELIVERABLE_FINISH] = @TASK_BASE4"& _
                "_DELIVERABLE_FINISH, [TASK_BASE5_DELIVERABLE_FINISH] = @TASK_BASE5_DELIVERABLE_F"& _
                "INISH, [TASK_BASE6_DELIVERABLE_FINISH] = @TASK_BASE6_DELIVERABLE_FINISH, [TASK_B"& _
                "ASE7_DELIVERABLE_FINISH] = @TASK_BASE7_DELIVERABLE_FINISH, [TASK_BASE8_DELIVERAB"& _
                "LE_FINISH] = @TASK_BASE8_DELIVERABLE_FINISH, [TASK_BASE9_DELIVERABLE_FINISH] = @"& _
                "TASK_BASE9_DELIVERABLE_FINISH, [TASK_BASE10_DELIVERABLE_FINISH] = @TASK_BASE10_D"& _
                "ELIVERABLE_FINISH, [TASK_OUTLINECODE1_GUID] = @TASK_OUTLINECODE1_GUID, [TASK_OUT"& _
                "LINECODE2_GUID] = @TASK_OUTLINECODE2_GUID, [TASK_OUTLINECODE3_GUID] = @TASK_OUTL"& _
                "INECODE3_GUID, [TASK_OUTLINECODE4_GUID] = @TASK_OUTLINECODE4_GUID, [TASK_OUTLINE"& _
                "CODE5_GUID] = @TASK_OUTLINECODE5_GUID, [TASK_OUTLINECODE6_GUID] = @TASK_OUTLINEC"& _
                "ODE6_GUID, [TASK_OUTLINECODE7_GUID] = @TASK_OUTLINECODE7_GUID, [TASK_OUTLINECODE"& _
                "8_GUID] = @TASK_OUTLINECODE8_GUID, [TASK_OUTLINECODE9_GUID] = @TASK_OUTLINECODE9"& _
                "_GUID, [TASK_OUTLINECODE10_GUID] = @TASK_OUTLINECODE10_GUID, [TASK_DEADLINE] = @"& _
                "TASK_DEADLINE, [TASK_NOTES] = @TASK_NOTES, [TASK_IS_MILESTONE] = @TASK_IS_MILEST"& _
                "ONE, [TASK_IS_SUMMARY] = @TASK_IS_SUMMARY, [TASK_IS_SUBPROJ] = @TASK_IS_SUBPROJ,"& _
                " [change_flag] = @change_flag, [TASK_IS_OVERALLOCATED] = @TASK_IS_OVERALLOCATED,"& _
                " [TASK_IS_CRITICAL] = @TASK_IS_CRITICAL, [TASK_IGNORES_RES_CALENDAR] = @TASK_IGN"& _
                "ORES_RES_CALENDAR, [TASK_IS_EFFORT_DRIVEN] = @TASK_IS_EFFORT_DRIVEN, [TASK_IS_EX"& _
                "TERNAL] = @TASK_IS_EXTERNAL, [TASK_IS_MANUALLY_SCHEDULED] = @TASK_IS_MANUALLY_SC"& _
                "HEDULED, [TASK_IS_ACTIVE] = @TASK_IS_ACTIVE, [TASK_IS_MARKED] = @TASK_IS_MARKED,"& _
                " [TASK_OVERTIME_COST] = @TASK_OVERTIME_COST, [TASK_ACT_OVERTIME_COST] = @TASK_AC"& _
                "T_OVERTIME_COST, [TASK_OVERTIME_WORK] = @TASK_OVERTIME_WORK, [TASK_ACT_OVERTIME_"& _
                "WORK] = @TASK_ACT_OVERTIME_WORK, [TASK_INDEX] = @TASK_INDEX, [TASK_DUR_VARIANCE]"& _
                " = @TASK_DUR_VARIANCE, [TASK_START_VARIANCE] = @TASK_START_VARIANCE, [TASK_FINIS"& _
                "H_VARIANCE] = @TASK_FINISH_VARIANCE, [TASK_COST_VARIANCE] = @TASK_COST_VARIANCE,"& _
                " [TASK_WORK_VARIANCE] = @TASK_WORK_VARIANCE, [TASK_DELIVERABLE_START] = @TASK_DE"& _
                "LIVERABLE_START, [TASK_DELIVERABLE_FINISH] = @TASK_DELIVERABLE_FINISH, [TASK_BUD"& _
                "GET_COST] = @TASK_BUDGET_COST, [TASK_BUDGET_WORK] = @TASK_BUDGET_WORK, [TASK_PRI"& _
                "ORITY] = @TASK_PRIORITY, [TASK_ACWP] = @TASK_ACWP, [TASK_BCWP] = @TASK_BCWP, [TA"& _
                "SK_BCWS] = @TASK_BCWS, [TASK_SPI] = @TASK_SPI, [TASK_TCPI] = @TASK_TCPI, [TASK_V"& _
                "AC] = @TASK_VAC, [TASK_EAC] = @TASK_EAC, [TASK_CV] = @TASK_CV, [TASK_CPI] = @TAS"& _
                "K_CPI, [TASK_SV] = @TASK_SV, [TASK_EARLY_START] = @TASK_EARLY_START, [TASK_EARLY"& _
                "_FINISH] = @TASK_EARLY_FINISH, [TASK_LATE_START] = @TASK_LATE_START, [TASK_LATE_"& _
                "FINISH] = @TASK_LATE_FINISH, [TASK_LEVELING_DELAY] = @TASK_LEVELING_DELAY, [TASK"& _
                "_HYPERLINK] = @TASK_HYPERLINK, [TASK_HYPERLINK_ADDRESS] = @TASK_HYPERLINK_ADDRES"& _
                "S, [TASK_HYPERLINK_SUBADDRESS] = @TASK_HYPERLINK_SUBADDRESS, [TASK_TOTAL_SLACK] "& _
                "= @TASK_TOTAL_SLACK, [TASK_FREE_SLACK] = @TASK_FREE_SLACK WHERE (((@IsNull_PROJ_"& _
                "ID = 1 AND [PROJ_ID] IS NULL) OR ([PROJ_ID] = @Original_PROJ_ID)) AND ((@IsNull_"& _
                "TASK_UID = 1 AND [TASK_UID] IS NULL) OR ([TASK_UID] = @Original_TASK_UID)) AND ("& _
                "(@IsNull_TASK_ID = 1 AND [TASK_ID] IS NULL) OR ([TASK_ID] = @Original_TASK_ID)) "& _
                "AND ((@IsNull_TASK_PARENT_UID = 1 AND [TASK_PARENT_UID] IS NULL) OR ([TASK_PAREN"& _
                "T_UID] = @Original_TASK_PARENT_UID)) AND ([TASK_GUID] = @Original_TASK_GUID) AND"& _
                " ((@IsNull_TASK_PARENT_GUID = 1 AND [TASK_PARENT_GUID] IS NULL) OR ([TASK_PARENT"& _
                "_GUID] = @Original_TASK_PARENT_GUID)) AND ((@IsNull_TASK_START_DATE = 1 AND [TAS"& _
                "K_START_DATE] IS NULL) OR ([TASK_START_DATE] = @Original_TASK_START_DATE)) AND ("& _
                "(@IsNull_TASK_FINISH_DATE = 1 AND [TASK_FINISH_DATE] IS NULL) OR ([TASK_FINISH_D"& _
                "ATE] = @Original_TASK_FINISH_DATE)) AND ((@IsNull_TASK_WBS = 1 AND [TASK_WBS] IS"& _
                " NULL) OR ([TASK_WBS] = @Original_TASK_WBS)) AND ((@IsNull_TASK_NAME = 1 AND [TA"& _
                "SK_NAME] IS NULL) OR ([TASK_NAME] = @Original_TASK_NAME)) AND ((@IsNull_TASK_RES"& _
                "_NAME = 1 AND [TASK_RES_NAME] IS NULL) OR ([TASK_RES_NAME] = @Original_TASK_RES_"& _
                "NAME)) AND ((@IsNull_TASK_OUTLINE_LEVEL = 1 AND [TASK_OUTLINE_LEVEL] IS NULL) OR"& _
                " ([TASK_OUTLINE_LEVEL] = @Original_TASK_OUTLINE_LEVEL)) AND ((@IsNull_TASK_OUTLI"& _
                "NE_NUM = 1 AND [TASK_OUTLINE_NUM] IS NULL) OR ([TASK_OUTLINE_NUM] = @Original_TA"& _
                "SK_OUTLINE_NUM)) AND ((@IsNull_TASK_PCT_COMP = 1 AND [TASK_PCT_COMP] IS NULL) OR"& _
                " ([TASK_PCT_COMP] = @Original_TASK_PCT_COMP)) AND ((@IsNull_TASK_PCT_WORK_COMP ="& _
                " 1 AND [TASK_PCT_WORK_COMP] IS NULL) OR ([TASK_PCT_WORK_COMP] = @Original_TASK_P"& _
                "CT_WORK_COMP)) AND ((@IsNull_TASK_PHY_PCT_COMP = 1 AND [TASK_PHY_PCT_COMP] IS NU"& _
                "LL) OR ([TASK_PHY_PCT_COMP] = @Original_TASK_PHY_PCT_COMP)) AND ((@IsNull_TASK_A"& _
                "CT_START = 1 AND [TASK_ACT_START] IS NULL) OR ([TASK_ACT_START] = @Original_TASK"& _
                "_ACT_START)) AND ((@IsNull_TASK_ACT_FINISH = 1 AND [TASK_ACT_FINISH] IS NULL) OR"& _
                " ([TASK_ACT_FINISH] = @Original_TASK_ACT_FINISH)) AND ((@IsNull_TASK_WORK = 1 AN"& _
                "D [TASK_WORK] IS NULL) OR ([TASK_WORK] = @Original_TASK_WORK)) AND ((@IsNull_TAS"& _
                "K_ACT_WORK = 1 AND [TASK_ACT_WORK] IS NULL) OR ([TASK_ACT_WORK] = @Original_TASK"& _
                "_ACT_WORK)) AND ((@IsNull_TASK_REM_WORK = 1 AND [TASK_REM_WORK] IS NULL) OR ([TA"& _
                "SK_REM_WORK] = @Original_TASK_REM_WORK)) AND ((@IsNull_TASK_ACT_DUR = 1 AND [TAS"& _
                "K_ACT_DUR] IS NULL) OR ([TASK_ACT_DUR] = @Original_TASK_ACT_DUR)) AND ((@IsNull_"& _
                "TASK_REM_DUR = 1 AND [TASK_REM_DUR] IS NULL) OR ([TASK_REM_DUR] = @Original_TASK"& _
                "_REM_DUR)) AND ((@IsNull_TASK_FIXED_COST = 1 AND [TASK_FIXED_COST] IS NULL) OR ("& _
                "[TASK_FIXED_COST] = @Original_TASK_FIXED_COST)) AND ((@IsNull_TASK_DUR = 1 AND ["& _
                "TASK_DUR] IS NULL) OR ([TASK_DUR] = @Original_TASK_DUR)) AND ((@IsNull_TASK_DUR1"& _
                " = 1 AND [TASK_DUR1] IS NULL) OR ([TASK_DUR1] = @Original_TASK_DUR1)) AND ((@IsN"& _
                "ull_TASK_DUR2 = 1 AND [TASK_DUR2] IS NULL) OR ([TASK_DUR2] = @Original_TASK_DUR2"& _
                ")) AND ((@IsNull_TASK_DUR3 = 1 AND [TASK_DUR3] IS NULL) OR ([TASK_DUR3] = @Origi"& _
                "nal_TASK_DUR3)) AND ((@IsNull_TASK_DUR4 = 1 AND [TASK_DUR4] IS NULL) OR ([TASK_D"& _
                "UR4] = @Original_TASK_DUR4)) AND ((@IsNull_TASK_DUR5 = 1 AND [TASK_DUR5] IS NULL"& _
                ") OR ([TASK_DUR5] = @Original_TASK_DUR5)) AND ((@IsNull_TASK_DUR6 = 1 AND [TASK_"& _
                "DUR6] IS NULL) OR ([TASK_DUR6] = @Original_TASK_DUR6)) AND ((@IsNull_TASK_DUR7 ="& _
                " 1 AND [TASK_DUR7] IS NULL) OR ([TASK_DUR7] = @Original_TASK_DUR7)) AND ((@IsNul"& _
                "l_TASK_DUR8 = 1 AND [TASK_DUR8] IS NULL) OR ([TASK_DUR8] = @Original_TASK_DUR8))"& _
                " AND ((@IsNull_TASK_DUR9 = 1 AND [TASK_DUR9] IS NULL) OR ([TASK_DUR9] = @Origina"& _
                "l_TASK_DUR9)) AND ((@IsNull_TASK_DUR10 = 1 AND [TASK_DUR10] IS NULL) OR ([TASK_D"& _
                "UR10] = @Original_TASK_DUR10)) AND ((@IsNull_TASK_COST = 1 AND [TASK_COST] IS NU"& _
                "LL) OR ([TASK_COST] = @Original_TASK_COST)) AND ((@IsNull_TASK_COST1 = 1 AND [TA"& _
                "SK_COST1] IS NULL) OR ([TASK_COST1] = @Original_TASK_COST1)) AND ((@IsNull_TASK_"& _
                "COST2 = 1 AND [TASK_COST2] IS NULL) OR ([TASK_COST2] = @Original_TASK_COST2)) AN"& _
                "D ((@IsNull_TASK_COST3 = 1 AND [TASK_COST3] IS NULL) OR ([TASK_COST3] = @Origina"& _
                "l_TASK_COST3)) AND ((@IsNull_TASK_COST4 = 1 AND [TASK_COST4] IS NULL) OR ([TASK_"& _
                "COST4] = @Original_TASK_COST4)) AND ((@IsNull_TASK_COST5 = 1 AND [TASK_COST5] IS"& _
                " NULL) OR ([TASK_COST5] = @Original_TASK_COST5)) AND ((@IsNull_TASK_COST6 = 1 AN"& _
                "D [TASK_COST6] IS NULL) OR ([TASK_COST6] = @Original_TASK_COST6)) AND ((@IsNull_"& _
                "TASK_COST7 = 1 AND [TASK_COST7] IS NULL) OR ([TASK_COST7] = @Original_TASK_COST7"& _
                ")) AND ((@IsNull_TASK_COST8 = 1 AND [TASK_COST8] IS NULL) OR ([TASK_COST8] = @Or"& _
                "iginal_TASK_COST8)) AND ((@IsNull_TASK_COST9 = 1 AND [TASK_COST9] IS NULL) OR (["& _
                "TASK_COST9] = @Original_TASK_COST9)) AND ((@IsNull_TASK_COST10 = 1 AND [TASK_COS"& _
                "T10] IS NULL) OR ([TASK_COST10] = @Original_TASK_COST10)) AND ((@IsNull_TASK_FLA"& _
                "G1 = 1 AND [TASK_FLAG1] IS NULL) OR ([TASK_FLAG1] = @Original_TASK_FLAG1)) AND ("& _
                "(@IsNull_TASK_FLAG2 = 1 AND [TASK_FLAG2] IS NULL) OR ([TASK_FLAG2] = @Original_T"& _
                "ASK_FLAG2)) AND ((@IsNull_TASK_FLAG3 = 1 AND [TASK_FLAG3] IS NULL) OR ([TASK_FLA"& _
                "G3] = @Original_TASK_FLAG3)) AND ((@IsNull_TASK_FLAG4 = 1 AND [TASK_FLAG4] IS NU"& _
                "LL) OR ([TASK_FLAG4] = @Original_TASK_FLAG4)) AND ((@IsNull_TASK_FLAG5 = 1 AND ["& _
                "TASK_FLAG5] IS NULL) OR ([TASK_FLAG5] = @Original_TASK_FLAG5)) AND ((@IsNull_TAS"& _
                "K_FLAG6 = 1 AND [TASK_FLAG6] IS NULL) OR ([TASK_FLAG6] = @Original_TASK_FLAG6)) "& _
                "AND ((@IsNull_TASK_FLAG7 = 1 AND [TASK_FLAG7] IS NULL) OR ([TASK_FLAG7] = @Origi"& _
                "nal_TASK_FLAG7)) AND ((@IsNull_TASK_FLAG8 = 1 AND [TASK_FLAG8] IS NULL) OR ([TAS"& _
                "K_FLAG8] = @Original_TASK_FLAG8)) AND ((@IsNull_TASK_FLAG9 = 1 AND [TASK_FLAG9] "& _
                "IS NULL) OR ([TASK_FLAG9] = @Original_TASK_FLAG9)) AND ((@IsNull_TASK_FLAG10 = 1"& _
                " AND [TASK_FLAG10] IS NULL) OR ([TASK_FLAG10] = @Original_TASK_FLAG10)) AND ((@I"& _
                "sNull_TASK_FLAG11 = 1 AND [TASK_FLAG11] IS NULL) OR ([TASK_FLAG11] = @Original_T"& _
                "ASK_FLAG11)) AND ((@IsNull_TASK_FLAG12 = 1 AND [TASK_FLAG12] IS NULL) OR ([TASK_"& _
                "FLAG12] = @Original_TASK_FLAG12)) AND ((@IsNull_TASK_FLAG13 = 1 AND [TASK_FLAG13"& _
                "] IS NULL) OR ([TASK_FLAG13] = @Original_TASK_FLAG13)) AND ((@IsNull_TASK_FLAG14"& _
                " = 1 AND [TASK_FLAG14] IS NULL) OR ([TASK_FLAG14] = @Original_TASK_FLAG14)) AND "& _
                "((@IsNull_TASK_FLAG15 = 1 AND [TASK_FLAG15] IS NULL) OR ([TASK_FLAG15] = @Origin"& _
                "al_TASK_FLAG15)) AND ((@IsNull_TASK_FLAG16 = 1 AND [TASK_FLAG16] IS NULL) OR ([T"& _
                "ASK_FLAG16] = @Original_TASK_FLAG16)) AND ((@IsNull_TASK_FLAG17 = 1 AND [TASK_FL"& _
                "AG17] IS NULL) OR ([TASK_FLAG17] = @Original_TASK_FLAG17)) AND ((@IsNull_TASK_FL"& _
                "AG18 = 1 AND [TASK_FLAG18] IS NULL) OR ([TASK_FLAG18] = @Original_TASK_FLAG18)) "& _
                "AND ((@IsNull_TASK_FLAG19 = 1 AND [TASK_FLAG19] IS NULL) OR ([TASK_FLAG19] = @Or"& _
                "iginal_TASK_FLAG19)) AND ((@IsNull_TASK_FLAG20 = 1 AND [TASK_FLAG20] IS NULL) OR"& _
                " ([TASK_FLAG20] = @Original_TASK_FLAG20)) AND ((@IsNull_TASK_NUM1 = 1 AND [TASK_"& _
                "NUM1] IS NULL) OR ([TASK_NUM1] = @Original_TASK_NUM1)) AND ((@IsNull_TASK_NUM2 ="& _
                " 1 AND [TASK_NUM2] IS NULL) OR ([TASK_NUM2] = @Original_TASK_NUM2)) AND ((@IsNul"& _
                "l_TASK_NUM3 = 1 AND [TASK_NUM3] IS NULL) OR ([TASK_NUM3] = @Original_TASK_NUM3))"& _
                " AND ((@IsNull_TASK_NUM4 = 1 AND [TASK_NUM4] IS NULL) OR ([TASK_NUM4] = @Origina"& _
                "l_TASK_NUM4)) AND ((@IsNull_TASK_NUM5 = 1 AND [TASK_NUM5] IS NULL) OR ([TASK_NUM"& _
                "5] = @Original_TASK_NUM5)) AND ((@IsNull_TASK_NUM6 = 1 AND [TASK_NUM6] IS NULL) "& _
                "OR ([TASK_NUM6] = @Original_TASK_NUM6)) AND ((@IsNull_TASK_NUM7 = 1 AND [TASK_NU"& _
                "M7] IS NULL) OR ([TASK_NUM7] = @Original_TASK_NUM7)) AND ((@IsNull_TASK_NUM8 = 1"& _
                " AND [TASK_NUM8] IS NULL) OR ([TASK_NUM8] = @Original_TASK_NUM8)) AND ((@IsNull_"& _
                "TASK_NUM9 = 1 AND [TASK_NUM9] IS NULL) OR ([TASK_NUM9] = @Original_TASK_NUM9)) A"& _
                "ND ((@IsNull_TASK_NUM10 = 1 AND [TASK_NUM10] IS NULL) OR ([TASK_NUM10] = @Origin"& _
                "al_TASK_NUM10)) AND ((@IsNull_TASK_NUM11 = 1 AND [TASK_NUM11] IS NULL) OR ([TASK"& _
                "_NUM11] = @Original_TASK_NUM11)) AND ((@IsNull_TASK_NUM12 = 1 AND [TASK_NUM12] I"& _
                "S NULL) OR ([TASK_NUM12] = @Original_TASK_NUM12)) AND ((@IsNull_TASK_NUM13 = 1 A"& _
                "ND [TASK_NUM13] IS NULL) OR ([TASK_NUM13] = @Original_TASK_NUM13)) AND ((@IsNull"& _
                "_TASK_NUM14 = 1 AND [TASK_NUM14] IS NULL) OR ([TASK_NUM14] = @Original_TASK_NUM1"& _
                "4)) AND ((@IsNull_TASK_NUM15 = 1 AND [TASK_NUM15] IS NULL) OR ([TASK_NUM15] = @O"& _
                "riginal_TASK_NUM15)) AND ((@IsNull_TASK_NUM16 = 1 AND [TASK_NUM16] IS NULL) OR ("& _
                "[TASK_NUM16] = @Original_TASK_NUM16)) AND ((@IsNull_TASK_NUM17 = 1 AND [TASK_NUM"& _
                "17] IS NULL) OR ([TASK_NUM17] = @Original_TASK_NUM17)) AND ((@IsNull_TASK_NUM18 "& _
                "= 1 AND [TASK_NUM18] IS NULL) OR ([TASK_NUM18] = @Original_TASK_NUM18)) AND ((@I"& _
                "sNull_TASK_NUM19 = 1 AND [TASK_NUM19] IS NULL) OR ([TASK_NUM19] = @Original_TASK"& _
                "_NUM19)) AND ((@IsNull_TASK_NUM20 = 1 AND [TASK_NUM20] IS NULL) OR ([TASK_NUM20]"& _
                " = @Original_TASK_NUM20)) AND ((@IsNull_TASK_DATE1 = 1 AND [TASK_DATE1] IS NULL)"& _
                " OR ([TASK_DATE1] = @Original_TASK_DATE1)) AND ((@IsNull_TASK_DATE2 = 1 AND [TAS"& _
                "K_DATE2] IS NULL) OR ([TASK_DATE2] = @Original_TASK_DATE2)) AND ((@IsNull_TASK_D"& _
                "ATE3 = 1 AND [TASK_DATE3] IS NULL) OR ([TASK_DATE3] = @Original_TASK_DATE3)) AND"& _
                " ((@IsNull_TASK_DATE4 = 1 AND [TASK_DATE4] IS NULL) OR ([TASK_DATE4] = @Original"& _
                "_TASK_DATE4)) AND ((@IsNull_TASK_DATE5 = 1 AND [TASK_DATE5] IS NULL) OR ([TASK_D"& _
                "ATE5] = @Original_TASK_DATE5)) AND ((@IsNull_TASK_DATE6 = 1 AND [TASK_DATE6] IS "& _
                "NULL) OR ([TASK_DATE6] = @Original_TASK_DATE6)) AND ((@IsNull_TASK_DATE7 = 1 AND"& _
                " [TASK_DATE7] IS NULL) OR ([TASK_DATE7] = @Original_TASK_DATE7)) AND ((@IsNull_T"& _
                "ASK_DATE8 = 1 AND [TASK_DATE8] IS NULL) OR ([TASK_DATE8] = @Original_TASK_DATE8)"& _
                ") AND ((@IsNull_TASK_DATE9 = 1 AND [TASK_DATE9] IS NULL) OR ([TASK_DATE9] = @Ori"& _
                "ginal_TASK_DATE9)) AND ((@IsNull_TASK_DATE10 = 1 AND [TASK_DATE10] IS NULL) OR ("& _
                "[TASK_DATE10] = @Original_TASK_DATE10)) AND ((@IsNull_TASK_TEXT1 = 1 AND [TASK_T"& _
                "EXT1] IS NULL) OR ([TASK_TEXT1] = @Original_TASK_TEXT1)) AND ((@IsNull_TASK_TEXT"& _
                "2 = 1 AND [TASK_TEXT2] IS NULL) OR ([TASK_TEXT2] = @Original_TASK_TEXT2)) AND (("& _
                "@IsNull_TASK_TEXT3 = 1 AND [TASK_TEXT3] IS NULL) OR ([TASK_TEXT3] = @Original_TA"& _
                "SK_TEXT3)) AND ((@IsNull_TASK_TEXT4 = 1 AND [TASK_TEXT4] IS NULL) OR ([TASK_TEXT"& _
                "4] = @Original_TASK_TEXT4)) AND ((@IsNull_TASK_TEXT5 = 1 AND [TASK_TEXT5] IS NUL"& _
                "L) OR ([TASK_TEXT5] = @Original_TASK_TEXT5)) AND ((@IsNull_TASK_TEXT6 = 1 AND [T"& _
                "ASK_TEXT6] IS NULL) OR ([TASK_TEXT6] = @Original_TASK_TEXT6)) AND ((@IsNull_TASK"& _
                "_TEXT7 = 1 AND [TASK_TEXT7] IS NULL) OR ([TASK_TEXT7] = @Original_TASK_TEXT7)) A"& _
                "ND ((@IsNull_TASK_TEXT8 = 1 AND [TASK_TEXT8] IS NULL) OR ([TASK_TEXT8] = @Origin"& _
                "al_TASK_TEXT8)) AND ((@IsNull_TASK_TEXT9 = 1 AND [TASK_TEXT9] IS NULL) OR ([TASK"& _
                "_TEXT9] = @Original_TASK_TEXT9)) AND ((@IsNull_TASK_TEXT10 = 1 AND [TASK_TEXT10]"& _
                " IS NULL) OR ([TASK_TEXT10] = @Original_TASK_TEXT10)) AND ((@IsNull_TASK_TEXT11 "& _
                "= 1 AND [TASK_TEXT11] IS NULL) OR ([TASK_TEXT11] = @Original_TASK_TEXT11)) AND ("& _
                "(@IsNull_TASK_TEXT12 = 1 AND [TASK_TEXT12] IS NULL) OR ([TASK_TEXT12] = @Origina"& _
                "l_TASK_TEXT12)) AND ((@IsNull_TASK_TEXT13 = 1 AND [TASK_TEXT13] IS NULL) OR ([TA"& _
                "SK_TEXT13] = @Original_TASK_TEXT13)) AND ((@IsNull_TASK_TEXT14 = 1 AND [TASK_TEX"& _
                "T14] IS NULL) OR ([TASK_TEXT14] = @Original_TASK_TEXT14)) AND ((@IsNull_TASK_TEX"& _
                "T15 = 1 AND [TASK_TEXT15] IS NULL) OR ([TASK_TEXT15] = @Original_TASK_TEXT15)) A"& _
                "ND ((@IsNull_TASK_TEXT16 = 1 AND [TASK_TEXT16] IS NULL) OR ([TASK_TEXT16] = @Ori"& _
                "ginal_TASK_TEXT16)) AND ((@IsNull_TASK_TEXT17 = 1 AND [TASK_TEXT17] IS NULL) OR "& _
                "([TASK_TEXT17] = @Original_TASK_TEXT17)) AND ((@IsNull_TASK_TEXT18 = 1 AND [TASK"& _
                "_TEXT18] IS NULL) OR ([TASK_TEXT18] = @Original_TASK_TEXT18)) AND ((@IsNull_TASK"& _
                "_TEXT19 = 1 AND [TASK_TEXT19] IS NULL) OR ([TASK_TEXT19] = @Original_TASK_TEXT19"& _
                ")) AND ((@IsNull_TASK_TEXT20 = 1 AND [TASK_TEXT20] IS NULL) OR ([TASK_TEXT20] = "& _
                "@Original_TASK_TEXT20)) AND ((@IsNull_TASK_TEXT21 = 1 AND [TASK_TEXT21] IS NULL)"& _
                " OR ([TASK_TEXT21] = @Original_TASK_TEXT21)) AND ((@IsNull_TASK_TEXT22 = 1 AND ["& _
                "TASK_TEXT22] IS NULL) OR ([TASK_TEXT22] = @Original_TASK_TEXT22)) AND ((@IsNull_"& _
                "TASK_TEXT23 = 1 AND [TASK_TEXT23] IS NULL) OR ([TASK_TEXT23] = @Original_TASK_TE"& _
                "XT23)) AND ((@IsNull_TASK_TEXT24 = 1 AND [TASK_TEXT24] IS NULL) OR ([TASK_TEXT24"& _
                "] = @Original_TASK_TEXT24)) AND ((@IsNull_TASK_TEXT25 = 1 AND [TASK_TEXT25] IS N"& _
                "ULL) OR ([TASK_TEXT25] = @Original_TASK_TEXT25)) AND ((@IsNull_TASK_TEXT26 = 1 A"& _
                "ND [TASK_TEXT26] IS NULL) OR ([TASK_TEXT26] = @Original_TASK_TEXT26)) AND ((@IsN"& _
                "ull_TASK_TEXT27 = 1 AND [TASK_TEXT27] IS NULL) OR ([TASK_TEXT27] = @Original_TAS"& _
                "K_TEXT27)) AND ((@IsNull_TASK_TEXT28 = 1 AND [TASK_TEXT28] IS NULL) OR ([TASK_TE"& _
                "XT28] = @Original_TASK_TEXT28)) AND ((@IsNull_TASK_TEXT29 = 1 AND [TASK_TEXT29] "& _
                "IS NULL) OR ([TASK_TEXT29] = @Original_TASK_TEXT29)) AND ((@IsNull_TASK_TEXT30 ="& _
                " 1 AND [TASK_TEXT30] IS NULL) OR ([TASK_TEXT30] = @Original_TASK_TEXT30)) AND (("& _
                "@IsNull_TASK_BASE_DUR = 1 AND [TASK_BASE_DUR] IS NULL) OR ([TASK_BASE_DUR] = @Or"& _
                "iginal_TASK_BASE_DUR)) AND ((@IsNull_TASK_BASE1_DUR = 1 AND [TASK_BASE1_DUR] IS "& _
                "NULL) OR ([TASK_BASE1_DUR] = @Original_TASK_BASE1_DUR)) AND ((@IsNull_TASK_BASE2"& _
                "_DUR = 1 AND [TASK_BASE2_DUR] IS NULL) OR ([TASK_BASE2_DUR] = @Original_TASK_BAS"& _
                "E2_DUR)) AND ((@IsNull_TASK_BASE3_DUR = 1 AND [TASK_BASE3_DUR] IS NULL) OR ([TAS"& _
                "K_BASE3_DUR] = @Original_TASK_BASE3_DUR)) AND ((@IsNull_TASK_BASE4_DUR = 1 AND ["& _
                "TASK_BASE4_DUR] IS NULL) OR ([TASK_BASE4_DUR] = @Original_TASK_BASE4_DUR)) AND ("& _
                "(@IsNull_TASK_BASE5_DUR = 1 AND [TASK_BASE5_DUR] IS NULL) OR ([TASK_BASE5_DUR] ="& _
                " @Original_TASK_BASE5_DUR)) AND ((@IsNull_TASK_BASE6_DUR = 1 AND [TASK_BASE6_DUR"& _
                "] IS NULL) OR ([TASK_BASE6_DUR] = @Original_TASK_BASE6_DUR)) AND ((@IsNull_TASK_"& _
                "BASE7_DUR = 1 AND [TASK_BASE7_DUR] IS NULL) OR ([TASK_BASE7_DUR] = @Original_TAS"& _
                "K_BASE7_DUR)) AND ((@IsNull_TASK_BASE8_DUR = 1 AND [TASK_BASE8_DUR] IS NULL) OR "& _
                "([TASK_BASE8_DUR] = @Original_TASK_BASE8_DUR)) AND ((@IsNull_TASK_BASE9_DUR = 1 "& _
                "AND [TASK_BASE9_DUR] IS NULL) OR ([TASK_BASE9_DUR] = @Original_TASK_BASE9_DUR)) "& _
                "AND ((@IsNull_TASK_BASE10_DUR = 1 AND [TASK_BASE10_DUR] IS NULL) OR ([TASK_BASE1"& _
                "0_DUR] = @Original_TASK_BASE10_DUR)) AND ((@IsNull_TASK_BASE_START = 1 AND [TASK"& _
                "_BASE_START] IS NULL) OR ([TASK_BASE_START] = @Original_TASK_BASE_START)) AND (("& _
                "@IsNull_TASK_BASE1_START = 1 AND [TASK_BASE1_START] IS NULL) OR ([TASK_BASE1_STA"& _
                "RT] = @Original_TASK_BASE1_START)) AND ((@IsNull_TASK_BASE2_START = 1 AND [TASK_"& _
                "BASE2_START] IS NULL) OR ([TASK_BASE2_START] = @Original_TASK_BASE2_START)) AND "& _
                "((@IsNull_TASK_BASE3_START = 1 AND [TASK_BASE3_START] IS NULL) OR ([TASK_BASE3_S"& _
                "TART] = @Original_TASK_BASE3_START)) AND ((@IsNull_TASK_BASE4_START = 1 AND [TAS"& _
                "K_BASE4_START] IS NULL) OR ([TASK_BASE4_START] = @Original_TASK_BASE4_START)) AN"& _
                "D ((@IsNull_TASK_BASE5_START = 1 AND [TASK_BASE5_START] IS NULL) OR ([TASK_BASE5"& _
                "_START] = @Original_TASK_BASE5_START)) AND ((@IsNull_TASK_BASE6_START = 1 AND [T"& _
                "ASK_BASE6_START] IS NULL) OR ([TASK_BASE6_START] = @Original_TASK_BASE6_START)) "& _
                "AND ((@IsNull_TASK_BASE7_START = 1 AND [TASK_BASE7_START] IS NULL) OR ([TASK_BAS"& _
                "E7_START] = @Original_TASK_BASE7_START)) AND ((@IsNull_TASK_BASE8_START = 1 AND "& _
                "[TASK_BASE8_START] IS NULL) OR ([TASK_BASE8_START] = @Original_TASK_BASE8_START)"& _
                ") AND ((@IsNull_TASK_BASE9_START = 1 AND [TASK_BASE9_START] IS NULL) OR ([TASK_B"& _
                "ASE9_START] = @Original_TASK_BASE9_START)) AND ((@IsNull_TASK_BASE10_START = 1 A"& _
                "ND [TASK_BASE10_START] IS NULL) OR ([TASK_BASE10_START] = @Original_TASK_BASE10_"& _
                "START)) AND ((@IsNull_TASK_BASE_FINISH = 1 AND [TASK_BASE_FINISH] IS NULL) OR (["& _
                "TASK_BASE_FINISH] = @Original_TASK_BASE_FINISH)) AND ((@IsNull_TASK_BASE1_FINISH"& _
                " = 1 AND [TASK_BASE1_FINISH] IS NULL) OR ([TASK_BASE1_FINISH] = @Original_TASK_B"& _
                "ASE1_FINISH)) AND ((@IsNull_TASK_BASE2_FINISH = 1 AND [TASK_BASE2_FINISH] IS NUL"& _
                "L) OR ([TASK_BASE2_FINISH] = @Original_TASK_BASE2_FINISH)) AND ((@IsNull_TASK_BA"& _
                "SE3_FINISH = 1 AND [TASK_BASE3_FINISH] IS NULL) OR ([TASK_BASE3_FINISH] = @Origi"& _
                "nal_TASK_BASE3_FINISH)) AND ((@IsNull_TASK_BASE4_FINISH = 1 AND [TASK_BASE4_FINI"& _
                "SH] IS NULL) OR ([TASK_BASE4_FINISH] = @Original_TASK_BASE4_FINISH)) AND ((@IsNu"& _
                "ll_TASK_BASE5_FINISH = 1 AND [TASK_BASE5_FINISH] IS NULL) OR ([TASK_BASE5_FINISH"& _
                "] = @Original_TASK_BASE5_FINISH)) AND ((@IsNull_TASK_BASE6_FINISH = 1 AND [TASK_"& _
                "BASE6_FINISH] IS NULL) OR ([TASK_BASE6_FINISH] = @Original_TASK_BASE6_FINISH)) A"& _
                "ND ((@IsNull_TASK_BASE7_FINISH = 1 AND [TASK_BASE7_FINISH] IS NULL) OR ([TASK_BA"& _
                "SE7_FINISH] = @Original_TASK_BASE7_FINISH)) AND ((@IsNull_TASK_BASE8_FINISH = 1 "& _
                "AND [TASK_BASE8_FINISH] IS NULL) OR ([TASK_BASE8_FINISH] = @Original_TASK_BASE8_"& _
                "FINISH)) AND ((@IsNull_TASK_BASE9_FINISH = 1 AND [TASK_BASE9_FINISH] IS NULL) OR"& _
                " ([TASK_BASE9_FINISH] = @Original_TASK_BASE9_FINISH)) AND ((@IsNull_TASK_BASE10_"& _
                "FINISH = 1 AND [TASK_BASE10_FINISH] IS NULL) OR ([TASK_BASE10_FINISH] = @Origina"& _
                "l_TASK_BASE10_FINISH)) AND ((@IsNull_TASK_BASE_WORK = 1 AND [TASK_BASE_WORK] IS "& _
                "NULL) OR ([TASK_BASE_WORK] = @Original_TASK_BASE_WORK)) AND ((@IsNull_TASK_BASE1"& _
                "_WORK = 1 AND [TASK_BASE1_WORK] IS NULL) OR ([TASK_BASE1_WORK] = @Original_TASK_"& _
                "BASE1_WORK)) AND ((@IsNull_TASK_BASE2_WORK = 1 AND [TASK_BASE2_WORK] IS NULL) OR"& _
                " ([TASK_BASE2_WORK] = @Original_TASK_BASE2_WORK)) AND ((@IsNull_TASK_BASE3_WORK "& _
                "= 1 AND [TASK_BASE3_WORK] IS NULL) OR ([TASK_BASE3_WORK] = @Original_TASK_BASE3_"& _
                "WORK)) AND ((@IsNull_TASK_BASE4_WORK = 1 AND [TASK_BASE4_WORK] IS NULL) OR ([TAS"& _
                "K_BASE4_WORK] = @Original_TASK_BASE4_WORK)) AND ((@IsNull_TASK_BASE5_WORK = 1 AN"& _
                "D [TASK_BASE5_WORK] IS NULL) OR ([TASK_BASE5_WORK] = @Original_TASK_BASE5_WORK))"& _
                " AND ((@IsNull_TASK_BASE6_WORK = 1 AND [TASK_BASE6_WORK] IS NULL) OR ([TASK_BASE"& _
                "6_WORK] = @Original_TASK_BASE6_WORK)) AND ((@IsNull_TASK_BASE7_WORK = 1 AND [TAS"& _
                "K_BASE7_WORK] IS NULL) OR ([TASK_BASE7_WORK] = @Original_TASK_BASE7_WORK)) AND ("& _
                "(@IsNull_TASK_BASE8_WORK = 1 AND [TASK_BASE8_WORK] IS NULL) OR ([TASK_BASE8_WORK"& _
                "] = @Original_TASK_BASE8_WORK)) AND ((@IsNull_TASK_BASE9_WORK = 1 AND [TASK_BASE"& _
                "9_WORK] IS NULL) OR ([TASK_BASE9_WORK] = @Original_TASK_BASE9_WORK)) AND ((@IsNu"& _
                "ll_TASK_BASE10_WORK = 1 AND [TASK_BASE10_WORK] IS NULL) OR ([TASK_BASE10_WORK] ="& _
                " @Original_TASK_BASE10_WORK)) AND ((@IsNull_TASK_BASE_COST = 1 AND [TASK_BASE_CO"& _
                "ST] IS NULL) OR ([TASK_BASE_COST] = @Original_TASK_BASE_COST)) AND ((@IsNull_TAS"& _
                "K_BASE1_COST = 1 AND [TASK_BASE1_COST] IS NULL) OR ([TASK_BASE1_COST] = @Origina"& _
                "l_TASK_BASE1_COST)) AND ((@IsNull_TASK_BASE2_COST = 1 AND [TASK_BASE2_COST] IS N"& _
                "ULL) OR ([TASK_BASE2_COST] = @Original_TASK_BASE2_COST)) AND ((@IsNull_TASK_BASE"& _
                "3_COST = 1 AND [TASK_BASE3_COST] IS NULL) OR ([TASK_BASE3_COST] = @Original_TASK"& _
                "_BASE3_COST)) AND ((@IsNull_TASK_BASE4_COST = 1 AND [TASK_BASE4_COST] IS NULL) O"& _
                "R ([TASK_BASE4_COST] = @Original_TASK_BASE4_COST)) AND ((@IsNull_TASK_BASE5_COST"& _
                " = 1 AND [TASK_BASE5_COST] IS NULL) OR ([TASK_BASE5_COST] = @Original_TASK_BASE5"& _
                "_COST)) AND ((@IsNull_TASK_BASE6_COST = 1 AND [TASK_BASE6_COST] IS NULL) OR ([TA"& _
                "SK_BASE6_COST] = @Original_TASK_BASE6_COST)) AND ((@IsNull_TASK_BASE7_COST = 1 A"& _
                "ND [TASK_BASE7_COST] IS NULL) OR ([TASK_BASE7_COST] = @Original_TASK_BASE7_COST)"& _
                ") AND ((@IsNull_TASK_BASE8_COST = 1 AND [TASK_BASE8_COST] IS NULL) OR ([TASK_BAS"& _
                "E8_COST] = @Original_TASK_BASE8_COST)) AND ((@IsNull_TASK_BASE9_COST = 1 AND [TA"& _
                "SK_BASE9_COST] IS NULL) OR ([TASK_BASE9_COST] = @Original_TASK_BASE9_COST)) AND "& _
                "((@IsNull_TASK_BASE10_COST = 1 AND [TASK_BASE10_COST] IS NULL) OR ([TASK_BASE10_"& _
                "COST] = @Original_TASK_BASE10_COST)) AND ((@IsNull_TASK_BASE_BUDGET_COST = 1 AND"& _
                " [TASK_BASE_BUDGET_COST] IS NULL) OR ([TASK_BASE_BUDGET_COST] = @Original_TASK_B"& _
                "ASE_BUDGET_COST)) AND ((@IsNull_TASK_BASE1_BUDGET_COST = 1 AND [TASK_BASE1_BUDGE"& _
                "T_COST] IS NULL) OR ([TASK_BASE1_BUDGET_COST] = @Original_TASK_BASE1_BUDGET_COST"& _
                ")) AND ((@IsNull_TASK_BASE2_BUDGET_COST = 1 AND [TASK_BASE2_BUDGET_COST] IS NULL"& _
                ") OR ([TASK_BASE2_BUDGET_COST] = @Original_TASK_BASE2_BUDGET_COST)) AND ((@IsNul"& _
                "l_TASK_BASE3_BUDGET_COST = 1 AND [TASK_BASE3_BUDGET_COST] IS NULL) OR ([TASK_BAS"& _
                "E3_BUDGET_COST] = @Original_TASK_BASE3_BUDGET_COST)) AND ((@IsNull_TASK_BASE4_BU"& _
                "DGET_COST = 1 AND [TASK_BASE4_BUDGET_COST] IS NULL) OR ([TASK_BASE4_BUDGET_COST]"& _
                " = @Original_TASK_BASE4_BUDGET_COST)) AND ((@IsNull_TASK_BASE5_BUDGET_COST = 1 A"& _
                "ND [TASK_BASE5_BUDGET_COST] IS NULL) OR ([TASK_BASE5_BUDGET_COST] = @Original_TA"& _
                "SK_BASE5_BUDGET_COST)) AND ((@IsNull_TASK_BASE6_BUDGET_COST = 1 AND [TASK_BASE6_"& _
                "BUDGET_COST] IS NULL) OR ([TASK_BASE6_BUDGET_COST] = @Original_TASK_BASE6_BUDGET"& _
                "_COST)) AND ((@IsNull_TASK_BASE7_BUDGET_COST = 1 AND [TASK_BASE7_BUDGET_COST] IS"& _
                " NULL) OR ([TASK_BASE7_BUDGET_COST] = @Original_TASK_BASE7_BUDGET_COST)) AND ((@"& _
                "IsNull_TASK_BASE8_BUDGET_COST = 1 AND [TASK_BASE8_BUDGET_COST] IS NULL) OR ([TAS"& _
                "K_BASE8_BUDGET_COST] = @Original_TASK_BASE8_BUDGET_COST)) AND ((@IsNull_TASK_BAS"& _
                "E9_BUDGET_COST = 1 AND [TASK_BASE9_BUDGET_COST] IS NULL) OR ([TASK_BASE9_BUDGET_"& _
                "COST] = @Original_TASK_BASE9_BUDGET_COST)) AND ((@IsNull_TASK_BASE10_BUDGET_COST"& _
                " = 1 AND [TASK_BASE10_BUDGET_COST] IS NULL) OR ([TASK_BASE10_BUDGET_COST] = @Ori"& _
                "ginal_TASK_BASE10_BUDGET_COST)) AND ((@IsNull_TASK_BASE_BUDGET_WORK = 1 AND [TAS"& _
                "K_BASE_BUDGET_WORK] IS NULL) OR ([TASK_BASE_BUDGET_WORK] = @Original_TASK_BASE_B"& _
                "UDGET_WORK)) AND ((@IsNull_TASK_BASE1_BUDGET_WORK = 1 AND [TASK_BASE1_BUDGET_WOR"& _
                "K] IS NULL) OR ([TASK_BASE1_BUDGET_WORK] = @Original_TASK_BASE1_BUDGET_WORK)) AN"& _
                "D ((@IsNull_TASK_BASE2_BUDGET_WORK = 1 AND [TASK_BASE2_BUDGET_WORK] IS NULL) OR "& _
                "([TASK_BASE2_BUDGET_WORK] = @Original_TASK_BASE2_BUDGET_WORK)) AND ((@IsNull_TAS"& _
                "K_BASE3_BUDGET_WORK = 1 AND [TASK_BASE3_BUDGET_WORK] IS NULL) OR ([TASK_BASE3_BU"& _
                "DGET_WORK] = @Original_TASK_BASE3_BUDGET_WORK)) AND ((@IsNull_TASK_BASE4_BUDGET_"& _
                "WORK = 1 AND [TASK_BASE4_BUDGET_WORK] IS NULL) OR ([TASK_BASE4_BUDGET_WORK] = @O"& _
                "riginal_TASK_BASE4_BUDGET_WORK)) AND ((@IsNull_TASK_BASE5_BUDGET_WORK = 1 AND [T"& _
                "ASK_BASE5_BUDGET_WORK] IS NULL) OR ([TASK_BASE5_BUDGET_WORK] = @Original_TASK_BA"& _
                "SE5_BUDGET_WORK)) AND ((@IsNull_TASK_BASE6_BUDGET_WORK = 1 AND [TASK_BASE6_BUDGE"& _
                "T_WORK] IS NULL) OR ([TASK_BASE6_BUDGET_WORK] = @Original_TASK_BASE6_BUDGET_WORK"& _
                ")) AND ((@IsNull_TASK_BASE7_BUDGET_WORK = 1 AND [TASK_BASE7_BUDGET_WORK] IS NULL"& _
                ") OR ([TASK_BASE7_BUDGET_WORK] = @Original_TASK_BASE7_BUDGET_WORK)) AND ((@IsNul"& _
                "l_TASK_BASE8_BUDGET_WORK = 1 AND [TASK_BASE8_BUDGET_WORK] IS NULL) OR ([TASK_BAS"& _
                "E8_BUDGET_WORK] = @Original_TASK_BASE8_BUDGET_WORK)) AND ((@IsNull_TASK_BASE9_BU"& _
                "DGET_WORK = 1 AND [TASK_BASE9_BUDGET_WORK] IS NULL) OR ([TASK_BASE9_BUDGET_WORK]"& _
                " = @Original_TASK_BASE9_BUDGET_WORK)) AND ((@IsNull_TASK_BASE10_BUDGET_WORK = 1 "& _
                "AND [TASK_BASE10_BUDGET_WORK] IS NULL) OR ([TASK_BASE10_BUDGET_WORK] = @Original"& _
                "_TASK_BASE10_BUDGET_WORK)) AND ((@IsNull_TASK_BASE_FIXED_COST = 1 AND [TASK_BASE"& _
                "_FIXED_COST] IS NULL) OR ([TASK_BASE_FIXED_COST] = @Original_TASK_BASE_FIXED_COS"& _
                "T)) AND ((@IsNull_TASK_BASE1_FIXED_COST = 1 AND [TASK_BASE1_FIXED_COST] IS NULL)"& _
                " OR ([TASK_BASE1_FIXED_COST] = @Original_TASK_BASE1_FIXED_COST)) AND ((@IsNull_T"& _
                "ASK_BASE2_FIXED_COST = 1 AND [TASK_BASE2_FIXED_COST] IS NULL) OR ([TASK_BASE2_FI"& _
                "XED_COST] = @Original_TASK_BASE2_FIXED_COST)) AND ((@IsNull_TASK_BASE3_FIXED_COS"& _
                "T = 1 AND [TASK_BASE3_FIXED_COST] IS NULL) OR ([TASK_BASE3_FIXED_COST] = @Origin"& _
                "al_TASK_BASE3_FIXED_COST)) AND ((@IsNull_TASK_BASE4_FIXED_COST = 1 AND [TASK_BAS"& _
                "E4_FIXED_COST] IS NULL) OR ([TASK_BASE4_FIXED_COST] = @Original_TASK_BASE4_FIXED"& _
                "_COST)) AND ((@IsNull_TASK_BASE5_FIXED_COST = 1 AND [TASK_BASE5_FIXED_COST] IS N"& _
                "ULL) OR ([TASK_BASE5_FIXED_COST] = @Original_TASK_BASE5_FIXED_COST)) AND ((@IsNu"& _
                "ll_TASK_BASE6_FIXED_COST = 1 AND [TASK_BASE6_FIXED_COST] IS NULL) OR ([TASK_BASE"& _
                "6_FIXED_COST] = @Original_TASK_BASE6_FIXED_COST)) AND ((@IsNull_TASK_BASE7_FIXED"& _
                "_COST = 1 AND [TASK_BASE7_FIXED_COST] IS NULL) OR ([TASK_BASE7_FIXED_COST] = @Or"& _
                "iginal_TASK_BASE7_FIXED_COST)) AND ((@IsNull_TASK_BASE8_FIXED_COST = 1 AND [TASK"& _
                "_BASE8_FIXED_COST] IS NULL) OR ([TASK_BASE8_FIXED_COST] = @Original_TASK_BASE8_F"& _
                "IXED_COST)) AND ((@IsNull_TASK_BASE9_FIXED_COST = 1 AND [TASK_BASE9_FIXED_COST] "& _
                "IS NULL) OR ([TASK_BASE9_FIXED_COST] = @Original_TASK_BASE9_FIXED_COST)) AND ((@"& _
                "IsNull_TASK_BASE10_FIXED_COST = 1 AND [TASK_BASE10_FIXED_COST] IS NULL) OR ([TAS"& _
                "K_BASE10_FIXED_COST] = @Original_TASK_BASE10_FIXED_COST)) AND ((@IsNull_TASK_BAS"& _
                "E_FIXED_COST_ACCRUAL = 1 AND [TASK_BASE_FIXED_COST_ACCRUAL] IS NULL) OR ([TASK_B"& _
                "ASE_FIXED_COST_ACCRUAL] = @Original_TASK_BASE_FIXED_COST_ACCRUAL)) AND ((@IsNull"& _
                "_TASK_BASE1_FIXED_COST_ACCRUAL = 1 AND [TASK_BASE1_FIXED_COST_ACCRUAL] IS NULL) "& _
                "OR ([TASK_BASE1_FIXED_COST_ACCRUAL] = @Original_TASK_BASE1_FIXED_COST_ACCRUAL)) "& _
                "AND ((@IsNull_TASK_BASE2_FIXED_COST_ACCRUAL = 1 AND [TASK_BASE2_FIXED_COST_ACCRU"& _
                "AL] IS NULL) OR ([TASK_BASE2_FIXED_COST_ACCRUAL] = @Original_TASK_BASE2_FIXED_CO"& _
                "ST_ACCRUAL)) AND ((@IsNull_TASK_BASE3_FIXED_COST_ACCRUAL = 1 AND [TASK_BASE3_FIX"& _
                "ED_COST_ACCRUAL] IS NULL) OR ([TASK_BASE3_FIXED_COST_ACCRUAL] = @Original_TASK_B"& _
                "ASE3_FIXED_COST_ACCRUAL)) AND ((@IsNull_TASK_BASE4_FIXED_COST_ACCRUAL = 1 AND [T"& _
                "ASK_BASE4_FIXED_COST_ACCRUAL] IS NULL) OR ([TASK_BASE4_FIXED_COST_ACCRUAL] = @Or"& _
                "iginal_TASK_BASE4_FIXED_COST_ACCRUAL)) AND ((@IsNull_TASK_BASE5_FIXED_COST_ACCRU"& _
                "AL = 1 AND [TASK_BASE5_FIXED_COST_ACCRUAL] IS NULL) OR ([TASK_BASE5_FIXED_COST_A"& _
                "CCRUAL] = @Original_TASK_BASE5_FIXED_COST_ACCRUAL)) AND ((@IsNull_TASK_BASE6_FIX"& _
                "ED_COST_ACCRUAL = 1 AND [TASK_BASE6_FIXED_COST_ACCRUAL] IS NULL) OR ([TASK_BASE6"& _
                "_FIXED_COST_ACCRUAL] = @Original_TASK_BASE6_FIXED_COST_ACCRUAL)) AND ((@IsNull_T"& _
                "ASK_BASE7_FIXED_COST_ACCRUAL = 1 AND [TASK_BASE7_FIXED_COST_ACCRUAL] IS NULL) OR"& _
                " ([TASK_BASE7_FIXED_COST_ACCRUAL] = @Original_TASK_BASE7_FIXED_COST_ACCRUAL)) AN"& _
                "D ((@IsNull_TASK_BASE8_FIXED_COST_ACCRUAL = 1 AND [TASK_BASE8_FIXED_COST_ACCRUAL"& _
                "] IS NULL) OR ([TASK_BASE8_FIXED_COST_ACCRUAL] = @Original_TASK_BASE8_FIXED_COST"& _
                "_ACCRUAL)) AND ((@IsNull_TASK_BASE9_FIXED_COST_ACCRUAL = 1 AND [TASK_BASE9_FIXED"& _
                "_COST_ACCRUAL] IS NULL) OR ([TASK_BASE9_FIXED_COST_ACCRUAL] = @Original_TASK_BAS"& _
                "E9_FIXED_COST_ACCRUAL)) AND ((@IsNull_TASK_BASE10_FIXED_COST_ACCRUAL = 1 AND [TA"& _
                "SK_BASE10_FIXED_COST_ACCRUAL] IS NULL) OR ([TASK_BASE10_FIXED_COST_ACCRUAL] = @O"& _
                "riginal_TASK_BASE10_FIXED_COST_ACCRUAL)) AND ((@IsNull_TASK_BASE_DELIVERABLE_STA"& _
                "RT = 1 AND [TASK_BASE_DELIVERABLE_START] IS NULL) OR ([TASK_BASE_DELIVERABLE_STA"& _
                "RT] = @Original_TASK_BASE_DELIVERABLE_START)) AND ((@IsNull_TASK_BASE1_DELIVERAB"& _
                "LE_START = 1 AND [TASK_BASE1_DELIVERABLE_START] IS NULL) OR ([TASK_BASE1_DELIVER"& _
                "ABLE_START] = @Original_TASK_BASE1_DELIVERABLE_START)) AND ((@IsNull_TASK_BASE2_"& _
                "DELIVERABLE_START = 1 AND [TASK_BASE2_DELIVERABLE_START] IS NULL) OR ([TASK_BASE"& _
                "2_DELIVERABLE_START] = @Original_TASK_BASE2_DELIVERABLE_START)) AND ((@IsNull_TA"& _
                "SK_BASE3_DELIVERABLE_START = 1 AND [TASK_BASE3_DELIVERABLE_START] IS NULL) OR (["& _
                "TASK_BASE3_DELIVERABLE_START] = @Original_TASK_BASE3_DELIVERABLE_START)) AND ((@"& _
                "IsNull_TASK_BASE4_DELIVERABLE_START = 1 AND [TASK_BASE4_DELIVERABLE_START] IS NU"& _
                "LL) OR ([TASK_BASE4_DELIVERABLE_START] = @Original_TASK_BASE4_DELIVERABLE_START)"& _
                ") AND ((@IsNull_TASK_BASE5_DELIVERABLE_START = 1 AND [TASK_BASE5_DELIVERABLE_STA"& _
                "RT] IS NULL) OR ([TASK_BASE5_DELIVERABLE_START] = @Original_TASK_BASE5_DELIVERAB"& _
                "LE_START)) AND ((@IsNull_TASK_BASE6_DELIVERABLE_START = 1 AND [TASK_BASE6_DELIVE"& _
                "RABLE_START] IS NULL) OR ([TASK_BASE6_DELIVERABLE_START] = @Original_TASK_BASE6_"& _
                "DELIVERABLE_START)) AND ((@IsNull_TASK_BASE7_DELIVERABLE_START = 1 AND [TASK_BAS"& _
                "E7_DELIVERABLE_START] IS NULL) OR ([TASK_BASE7_DELIVERABLE_START] = @Original_TA"& _
                "SK_BASE7_DELIVERABLE_START)) AND ((@IsNull_TASK_BASE8_DELIVERABLE_START = 1 AND "& _
                "[TASK_BASE8_DELIVERABLE_START] IS NULL) OR ([TASK_BASE8_DELIVERABLE_START] = @Or"& _
                "iginal_TASK_BASE8_DELIVERABLE_START)) AND ((@IsNull_TASK_BASE9_DELIVERABLE_START"& _
                " = 1 AND [TASK_BASE9_DELIVERABLE_START] IS NULL) OR ([TASK_BASE9_DELIVERABLE_STA"& _
                "RT] = @Original_TASK_BASE9_DELIVERABLE_START)) AND ((@IsNull_TASK_BASE10_DELIVER"& _
                "ABLE_START = 1 AND [TASK_BASE10_DELIVERABLE_START] IS NULL) OR ([TASK_BASE10_DEL"& _
                "IVERABLE_START] = @Original_TASK_BASE10_DELIVERABLE_START)) AND ((@IsNull_TASK_B"& _
                "ASE_DELIVERABLE_FINISH = 1 AND [TASK_BASE_DELIVERABLE_FINISH] IS NULL) OR ([TASK"& _
                "_BASE_DELIVERABLE_FINISH] = @Original_TASK_BASE_DELIVERABLE_FINISH)) AND ((@IsNu"& _
                "ll_TASK_BASE1_DELIVERABLE_FINISH = 1 AND [TASK_BASE1_DELIVERABLE_FINISH] IS NULL"& _
                ") OR ([TASK_BASE1_DELIVERABLE_FINISH] = @Original_TASK_BASE1_DELIVERABLE_FINISH)"& _
                ") AND ((@IsNull_TASK_BASE2_DELIVERABLE_FINISH = 1 AND [TASK_BASE2_DELIVERABLE_FI"& _
                "NISH] IS NULL) OR ([TASK_BASE2_DELIVERABLE_FINISH] = @Original_TASK_BASE2_DELIVE"& _
                "RABLE_FINISH)) AND ((@IsNull_TASK_BASE3_DELIVERABLE_FINISH = 1 AND [TASK_BASE3_D"& _
                "ELIVERABLE_FINISH] IS NULL) OR ([TASK_BASE3_DELIVERABLE_FINISH] = @Original_TASK"& _
                "_BASE3_DELIVERABLE_FINISH)) AND ((@IsNull_TASK_BASE4_DELIVERABLE_FINISH = 1 AND "& _
                "[TASK_BASE4_DELIVERABLE_FINISH] IS NULL) OR ([TASK_BASE4_DELIVERABLE_FINISH] = @"& _
                "Original_TASK_BASE4_DELIVERABLE_FINISH)) AND ((@IsNull_TASK_BASE5_DELIVERABLE_FI"& _
                "NISH = 1 AND [TASK_BASE5_DELIVERABLE_FINISH] IS NULL) OR ([TASK_BASE5_DELIVERABL"& _
                "E_FINISH] = @Original_TASK_BASE5_DELIVERABLE_FINISH)) AND ((@IsNull_TASK_BASE6_D"& _
                "ELIVERABLE_FINISH = 1 AND [TASK_BASE6_DELIVERABLE_FINISH] IS NULL) OR ([TASK_BAS"& _
                "E6_DELIVERABLE_FINISH] = @Original_TASK_BASE6_DELIVERABLE_FINISH)) AND ((@IsNull"& _
                "_TASK_BASE7_DELIVERABLE_FINISH = 1 AND [TASK_BASE7_DELIVERABLE_FINISH] IS NULL) "& _
                "OR ([TASK_BASE7_DELIVERABLE_FINISH] = @Original_TASK_BASE7_DELIVERABLE_FINISH)) "& _
                "AND ((@IsNull_TASK_BASE8_DELIVERABLE_FINISH = 1 AND [TASK_BASE8_DELIVERABLE_FINI"& _
                "SH] IS NULL) OR ([TASK_BASE8_DELIVERABLE_FINISH] = @Original_TASK_BASE8_DELIVERA"& _
                "BLE_FINISH)) AND ((@IsNull_TASK_BASE9_DELIVERABLE_FINISH = 1 AND [TASK_BASE9_DEL"& _
                "IVERABLE_FINISH] IS NULL) OR ([TASK_BASE9_DELIVERABLE_FINISH] = @Original_TASK_B"& _
                "ASE9_DELIVERABLE_FINISH)) AND ((@IsNull_TASK_BASE10_DELIVERABLE_FINISH = 1 AND ["& _
                "TASK_BASE10_DELIVERABLE_FINISH] IS NULL) OR ([TASK_BASE10_DELIVERABLE_FINISH] = "& _
                "@Original_TASK_BASE10_DELIVERABLE_FINISH)) AND ((@IsNull_TASK_OUTLINECODE1_GUID "& _
                "= 1 AND [TASK_OUTLINECODE1_GUID] IS NULL) OR ([TASK_OUTLINECODE1_GUID] = @Origin"& _
                "al_TASK_OUTLINECODE1_GUID)) AND ((@IsNull_TASK_OUTLINECODE2_GUID = 1 AND [TASK_O"& _
                "UTLINECODE2_GUID] IS NULL) OR ([TASK_OUTLINECODE2_GUID] = @Original_TASK_OUTLINE"& _
                "CODE2_GUID)) AND ((@IsNull_TASK_OUTLINECODE3_GUID = 1 AND [TASK_OUTLINECODE3_GUI"& _
                "D] IS NULL) OR ([TASK_OUTLINECODE3_GUID] = @Original_TASK_OUTLINECODE3_GUID)) AN"& _
                "D ((@IsNull_TASK_OUTLINECODE4_GUID = 1 AND [TASK_OUTLINECODE4_GUID] IS NULL) OR "& _
                "([TASK_OUTLINECODE4_GUID] = @Original_TASK_OUTLINECODE4_GUID)) AND ((@IsNull_TAS"& _
                "K_OUTLINECODE5_GUID = 1 AND [TASK_OUTLINECODE5_GUID] IS NULL) OR ([TASK_OUTLINEC"& _
                "ODE5_GUID] = @Original_TASK_OUTLINECODE5_GUID)) AND ((@IsNull_TASK_OUTLINECODE6_"& _
                "GUID = 1 AND [TASK_OUTLINECODE6_GUID] IS NULL) OR ([TASK_OUTLINECODE6_GUID] = @O"& _
                "riginal_TASK_OUTLINECODE6_GUID)) AND ((@IsNull_TASK_OUTLINECODE7_GUID = 1 AND [T"& _
                "ASK_OUTLINECODE7_GUID] IS NULL) OR ([TASK_OUTLINECODE7_GUID] = @Original_TASK_OU"& _
                "TLINECODE7_GUID)) AND ((@IsNull_TASK_OUTLINECODE8_GUID = 1 AND [TASK_OUTLINECODE"& _
                "8_GUID] IS NULL) OR ([TASK_OUTLINECODE8_GUID] = @Original_TASK_OUTLINECODE8_GUID"& _
                ")) AND ((@IsNull_TASK_OUTLINECODE9_GUID = 1 AND [TASK_OUTLINECODE9_GUID] IS NULL"& _
                ") OR ([TASK_OUTLINECODE9_GUID] = @Original_TASK_OUTLINECODE9_GUID)) AND ((@IsNul"& _
                "l_TASK_OUTLINECODE10_GUID = 1 AND [TASK_OUTLINECODE10_GUID] IS NULL) OR ([TASK_O"& _
                "UTLINECODE10_GUID] = @Original_TASK_OUTLINECODE10_GUID)) AND ((@IsNull_TASK_DEAD"& _
                "LINE = 1 AND [TASK_DEADLINE] IS NULL) OR ([TASK_DEADLINE] = @Original_TASK_DEADL"& _
                "INE)) AND ((@IsNull_TASK_NOTES = 1 AND [TASK_NOTES] IS NULL) OR ([TASK_NOTES] = "& _
                "@Original_TASK_NOTES)) AND ((@IsNull_TASK_IS_MILESTONE = 1 AND [TASK_IS_MILESTON"& _
                "E] IS NULL) OR ([TASK_IS_MILESTONE] = @Original_TASK_IS_MILESTONE)) AND ((@IsNul"& _
                "l_TASK_IS_SUMMARY = 1 AND [TASK_IS_SUMMARY] IS NULL) OR ([TASK_IS_SUMMARY] = @Or"& _
                "iginal_TASK_IS_SUMMARY)) AND ((@IsNull_TASK_IS_SUBPROJ = 1 AND [TASK_IS_SUBPROJ]"& _
                " IS NULL) OR ([TASK_IS_SUBPROJ] = @Original_TASK_IS_SUBPROJ)) AND ((@IsNull_chan"& _
                "ge_flag = 1 AND [change_flag] IS NULL) OR ([change_flag] = @Original_change_flag"& _
                ")) AND ((@IsNull_TASK_IS_OVERALLOCATED = 1 AND [TASK_IS_OVERALLOCATED] IS NULL) "& _
                "OR ([TASK_IS_OVERALLOCATED] = @Original_TASK_IS_OVERALLOCATED)) AND ((@IsNull_TA"& _
                "SK_IS_CRITICAL = 1 AND [TASK_IS_CRITICAL] IS NULL) OR ([TASK_IS_CRITICAL] = @Ori"& _
                "ginal_TASK_IS_CRITICAL)) AND ([TASK_IGNORES_RES_CALENDAR] = @Original_TASK_IGNOR"& _
                "ES_RES_CALENDAR) AND ([TASK_IS_EFFORT_DRIVEN] = @Original_TASK_IS_EFFORT_DRIVEN)"& _
                " AND ([TASK_IS_EXTERNAL] = @Original_TASK_IS_EXTERNAL) AND ([TASK_IS_MANUALLY_SC"& _
                "HEDULED] = @Original_TASK_IS_MANUALLY_SCHEDULED) AND ([TASK_IS_ACTIVE] = @Origin"& _
                "al_TASK_IS_ACTIVE) AND ([TASK_IS_MARKED] = @Original_TASK_IS_MARKED) AND ((@IsNu"& _
                "ll_TASK_OVERTIME_COST = 1 AND [TASK_OVERTIME_COST] IS NULL) OR ([TASK_OVERTIME_C"& _
                "OST] = @Original_TASK_OVERTIME_COST)) AND ((@IsNull_TASK_ACT_OVERTIME_COST = 1 A"& _
                "ND [TASK_ACT_OVERTIME_COST] IS NULL) OR ([TASK_ACT_OVERTIME_COST] = @Original_TA"& _
                "SK_ACT_OVERTIME_COST)) AND ((@IsNull_TASK_OVERTIME_WORK = 1 AND [TASK_OVERTIME_W"& _
                "ORK] IS NULL) OR ([TASK_OVERTIME_WORK] = @Original_TASK_OVERTIME_WORK)) AND ((@I"& _
                "sNull_TASK_ACT_OVERTIME_WORK = 1 AND [TASK_ACT_OVERTIME_WORK] IS NULL) OR ([TASK"& _
                "_ACT_OVERTIME_WORK] = @Original_TASK_ACT_OVERTIME_WORK)) AND ((@IsNull_TASK_INDE"& _
                "X = 1 AND [TASK_INDEX] IS NULL) OR ([TASK_INDEX] = @Original_TASK_INDEX)) AND (("& _
                "@IsNull_TASK_DUR_VARIANCE = 1 AND [TASK_DUR_VARIANCE] IS NULL) OR ([TASK_DUR_VAR"& _
                "IANCE] = @Original_TASK_DUR_VARIANCE)) AND ((@IsNull_TASK_START_VARIANCE = 1 AND"& _
                " [TASK_START_VARIANCE] IS NULL) OR ([TASK_START_VARIANCE] = @Original_TASK_START"& _
                "_VARIANCE)) AND ((@IsNull_TASK_FINISH_VARIANCE = 1 AND [TASK_FINISH_VARIANCE] IS"& _
                " NULL) OR ([TASK_FINISH_VARIANCE] = @Original_TASK_FINISH_VARIANCE)) AND ((@IsNu"& _
                "ll_TASK_COST_VARIANCE = 1 AND [TASK_COST_VARIANCE] IS NULL) OR ([TASK_COST_VARIA"& _
                "NCE] = @Original_TASK_COST_VARIANCE)) AND ((@IsNull_TASK_WORK_VARIANCE = 1 AND ["& _
                "TASK_WORK_VARIANCE] IS NULL) OR ([TASK_WORK_VARIANCE] = @Original_TASK_WORK_VARI"& _
                "ANCE)) AND ((@IsNull_TASK_DELIVERABLE_START = 1 AND [TASK_DELIVERABLE_START] IS "& _
                "NULL) OR ([TASK_DELIVERABLE_START] = @Original_TASK_DELIVERABLE_START)) AND ((@I"& _
                "sNull_TASK_DELIVERABLE_FINISH = 1 AND [TASK_DELIVERABLE_FINISH] IS NULL) OR ([TA"& _
                "SK_DELIVERABLE_FINISH] = @Original_TASK_DELIVERABLE_FINISH)) AND ((@IsNull_TASK_"& _
                "BUDGET_COST = 1 AND [TASK_BUDGET_COST] IS NULL) OR ([TASK_BUDGET_COST] = @Origin"& _
                "al_TASK_BUDGET_COST)) AND ((@IsNull_TASK_BUDGET_WORK = 1 AND [TASK_BUDGET_WORK] "& _
                "IS NULL) OR ([TASK_BUDGET_WORK] = @Original_TASK_BUDGET_WORK)) AND ((@IsNull_TAS"& _
                "K_PRIORITY = 1 AND [TASK_PRIORITY] IS NULL) OR ([TASK_PRIORITY] = @Original_TASK"& _
                "_PRIORITY)) AND ((@IsNull_TASK_ACWP = 1 AND [TASK_ACWP] IS NULL) OR ([TASK_ACWP]"& _
                " = @Original_TASK_ACWP)) AND ((@IsNull_TASK_BCWP = 1 AND [TASK_BCWP] IS NULL) OR"& _
                " ([TASK_BCWP] = @Original_TASK_BCWP)) AND ((@IsNull_TASK_BCWS = 1 AND [TASK_BCWS"& _
                "] IS NULL) OR ([TASK_BCWS] = @Original_TASK_BCWS)) AND ((@IsNull_TASK_SPI = 1 AN"& _
                "D [TASK_SPI] IS NULL) OR ([TASK_SPI] = @Original_TASK_SPI)) AND ((@IsNull_TASK_T"& _
                "CPI = 1 AND [TASK_TCPI] IS NULL) OR ([TASK_TCPI] = @Original_TASK_TCPI)) AND ((@"& _
                "IsNull_TASK_VAC = 1 AND [TASK_VAC] IS NULL) OR ([TASK_VAC] = @Original_TASK_VAC)"& _
                ") AND ((@IsNull_TASK_EAC = 1 AND [TASK_EAC] IS NULL) OR ([TASK_EAC] = @Original_"& _
                "TASK_EAC)) AND ((@IsNull_TASK_CV = 1 AND [TASK_CV] IS NULL) OR ([TASK_CV] = @Ori"& _
                "ginal_TASK_CV)) AND ((@IsNull_TASK_CPI = 1 AND [TASK_CPI] IS NULL) OR ([TASK_CPI"& _
                "] = @Original_TASK_CPI)) AND ((@IsNull_TASK_SV = 1 AND [TASK_SV] IS NULL) OR ([T"& _
                "ASK_SV] = @Original_TASK_SV)) AND ((@IsNull_TASK_EARLY_START = 1 AND [TASK_EARLY"& _
                "_START] IS NULL) OR ([TASK_EARLY_START] = @Original_TASK_EARLY_START)) AND ((@Is"& _
                "Null_TASK_EARLY_FINISH = 1 AND [TASK_EARLY_FINISH] IS NULL) OR ([TASK_EARLY_FINI"& _
                "SH] = @Original_TASK_EARLY_FINISH)) AND ((@IsNull_TASK_LATE_START = 1 AND [TASK_"& _
                "LATE_START] IS NULL) OR ([TASK_LATE_START] = @Original_TASK_LATE_START)) AND ((@"& _
                "IsNull_TASK_LATE_FINISH = 1 AND [TASK_LATE_FINISH] IS NULL) OR ([TASK_LATE_FINIS"& _
                "H] = @Original_TASK_LATE_FINISH)) AND ((@IsNull_TASK_LEVELING_DELAY = 1 AND [TAS"& _
                "K_LEVELING_DELAY] IS NULL) OR ([TASK_LEVELING_DELAY] = @Original_TASK_LEVELING_D"& _
                "ELAY)) AND ((@IsNull_TASK_HYPERLINK = 1 AND [TASK_HYPERLINK] IS NULL) OR ([TASK_"& _
                "HYPERLINK] = @Original_TASK_HYPERLINK)) AND ((@IsNull_TASK_HYPERLINK_ADDRESS = 1"& _
                " AND [TASK_HYPERLINK_ADDRESS] IS NULL) OR ([TASK_HYPERLINK_ADDRESS] = @Original_"& _
                "TASK_HYPERLINK_ADDRESS)) AND ((@IsNull_TASK_HYPERLINK_SUBADDRESS = 1 AND [TASK_H"& _
                "YPERLINK_SUBADDRESS] IS NULL) OR ([TASK_HYPERLINK_SUBADDRESS] = @Original_TASK_H"& _
                "YPERLINK_SUBADDRESS)) AND ((@IsNull_TASK_TOTAL_SLACK = 1 AND [TASK_TOTAL_SLACK] "& _
                "IS NULL) OR ([TASK_TOTAL_SLACK] = @Original_TASK_TOTAL_SLACK)) AND ((@IsNull_TAS"& _
                "K_FREE_SLACK = 1 AND [TASK_FREE_SLACK] IS NULL) OR ([TASK_FREE_SLACK] = @Origina"& _
                "l_TASK_FREE_SLACK)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PROJ_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PARENT_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PARENT_UID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PARENT_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PARENT_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_START_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_START_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FINISH_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FINISH_DATE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_WBS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WBS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_RES_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_RES_NAME", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINE_LEVEL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINE_LEVEL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINE_NUM", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINE_NUM", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PCT_COMP", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PCT_COMP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PCT_WORK_COMP", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PCT_WORK_COMP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PHY_PCT_COMP", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PHY_PCT_COMP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_REM_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_REM_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_REM_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_REM_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FLAG20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM19", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NUM20", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE6", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE7", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE8", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DATE10", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT1", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT2", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT3", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT4", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT5", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT6", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT7", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT8", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT9", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT10", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT11", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT12", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT13", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT14", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT15", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT16", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT17", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT17", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT18", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT18", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT19", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT19", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT20", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT20", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT21", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT21", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT22", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT22", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT23", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT23", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT24", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT24", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT25", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT25", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT26", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT26", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT27", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT27", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT28", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT28", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT29", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT29", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TEXT30", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT30", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DUR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FIXED_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE1_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE2_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE3_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE4_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE5_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE6_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE7_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE8_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE9_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BASE10_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE1_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE1_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE2_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE2_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE3_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE3_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE4_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE4_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE5_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE5_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE6_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE6_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE7_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE7_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE8_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE8_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE9_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE9_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OUTLINECODE10_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE10_GUID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DEADLINE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DEADLINE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_NOTES", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NOTES", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_MILESTONE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MILESTONE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_SUMMARY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_SUMMARY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_SUBPROJ", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_SUBPROJ", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@change_flag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "change_flag", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_OVERALLOCATED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_OVERALLOCATED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_CRITICAL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_CRITICAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IGNORES_RES_CALENDAR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IGNORES_RES_CALENDAR", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_EFFORT_DRIVEN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_EFFORT_DRIVEN", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_EXTERNAL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_EXTERNAL", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_MANUALLY_SCHEDULED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MANUALLY_SCHEDULED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_ACTIVE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_ACTIVE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_IS_MARKED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MARKED", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OVERTIME_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OVERTIME_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_OVERTIME_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_OVERTIME_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_OVERTIME_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OVERTIME_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACT_OVERTIME_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_OVERTIME_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_INDEX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_INDEX", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DUR_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_START_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_START_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FINISH_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FINISH_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_COST_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_WORK_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WORK_VARIANCE", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DELIVERABLE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BUDGET_COST", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BUDGET_WORK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_PRIORITY", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PRIORITY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_ACWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BCWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BCWP", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_BCWS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BCWS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_SPI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_SPI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TCPI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TCPI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_VAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_VAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_EAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EAC", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_CV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_CV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_CPI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_CPI", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_SV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_SV", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_EARLY_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EARLY_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_EARLY_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EARLY_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_LATE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LATE_START", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_LATE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LATE_FINISH", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_LEVELING_DELAY", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LEVELING_DELAY", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_HYPERLINK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_HYPERLINK_ADDRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK_ADDRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_HYPERLINK_SUBADDRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK_SUBADDRESS", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_TOTAL_SLACK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TOTAL_SLACK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TASK_FREE_SLACK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FREE_SLACK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_PROJ_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PROJ_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PROJ_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_UID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_UID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_ID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_PARENT_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PARENT_UID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_PARENT_UID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PARENT_UID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_PARENT_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PARENT_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_PARENT_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PARENT_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_START_DATE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_START_DATE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_START_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_START_DATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FINISH_DATE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FINISH_DATE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FINISH_DATE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FINISH_DATE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_WBS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WBS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_WBS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WBS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NAME", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NAME", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_RES_NAME", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_RES_NAME", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_RES_NAME", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_RES_NAME", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINE_LEVEL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINE_LEVEL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINE_LEVEL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINE_LEVEL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINE_NUM", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINE_NUM", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINE_NUM", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINE_NUM", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_PCT_COMP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PCT_COMP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_PCT_COMP", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PCT_COMP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_PCT_WORK_COMP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PCT_WORK_COMP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_PCT_WORK_COMP", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PCT_WORK_COMP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_PHY_PCT_COMP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PHY_PCT_COMP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_PHY_PCT_COMP", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PHY_PCT_COMP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_ACT_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_ACT_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_ACT_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_ACT_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_ACT_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_ACT_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_REM_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_REM_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_REM_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_REM_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_ACT_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_ACT_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_REM_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_REM_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_REM_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_REM_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG1", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG2", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG3", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG4", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG5", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG6", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG7", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG8", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG9", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG10", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG11", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG11", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG12", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG12", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG13", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG13", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG14", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG14", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG15", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG15", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG15", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG16", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG16", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG16", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG17", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG17", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG17", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG18", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG18", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG18", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG19", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG19", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG19", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FLAG20", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG20", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FLAG20", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FLAG20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM1", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM2", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM3", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM4", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM5", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM6", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM7", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM8", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM9", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM10", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM11", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM11", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM12", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM12", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM13", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM13", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM14", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM14", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM15", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM15", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM15", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM16", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM16", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM16", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM17", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM17", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM17", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM18", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM18", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM18", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM19", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM19", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM19", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NUM20", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM20", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NUM20", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NUM20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE1", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE2", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE3", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE4", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE5", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE6", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE7", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE8", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE9", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DATE10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DATE10", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DATE10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT1", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT1", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT1", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT1", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT2", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT2", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT2", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT2", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT3", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT3", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT3", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT3", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT4", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT4", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT4", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT4", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT5", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT5", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT5", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT5", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT6", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT6", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT6", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT6", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT7", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT7", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT7", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT7", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT8", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT8", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT8", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT8", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT9", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT9", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT9", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT9", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT10", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT10", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT10", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT10", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT11", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT11", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT11", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT11", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT12", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT12", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT12", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT12", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT13", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT13", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT13", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT13", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT14", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT14", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT14", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT14", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT15", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT15", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT15", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT15", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT16", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT16", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT16", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT16", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT17", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT17", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT17", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT17", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT18", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT18", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT18", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT18", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT19", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT19", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT19", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT19", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT20", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT20", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT20", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT20", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT21", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT21", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT21", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT21", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT22", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT22", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT22", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT22", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT23", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT23", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT23", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT23", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT24", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT24", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT24", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT24", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT25", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT25", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT25", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT25", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT26", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT26", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT26", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT26", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT27", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT27", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT27", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT27", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT28", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT28", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT28", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT28", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT29", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT29", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT29", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT29", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TEXT30", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT30", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TEXT30", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TEXT30", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DUR", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_DUR", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DUR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_FIXED_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FIXED_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_FIXED_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FIXED_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_FIXED_COST_ACCRUAL", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_FIXED_COST_ACCRUAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE1_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE1_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE1_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE2_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE2_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE2_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE3_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE3_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE3_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE4_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE4_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE4_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE5_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE5_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE5_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE6_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE6_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE6_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE7_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE7_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE7_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE8_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE8_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE8_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE9_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE9_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE9_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BASE10_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BASE10_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BASE10_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE1_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE1_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE1_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE1_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE2_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE2_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE2_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE2_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE3_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE3_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE3_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE3_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE4_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE4_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE4_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE4_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE5_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE5_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE5_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE5_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE6_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE6_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE6_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE6_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE7_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE7_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE7_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE7_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE8_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE8_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE8_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE8_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE9_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE9_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE9_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE9_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OUTLINECODE10_GUID", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE10_GUID", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OUTLINECODE10_GUID", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OUTLINECODE10_GUID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DEADLINE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DEADLINE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DEADLINE", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DEADLINE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_NOTES", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NOTES", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_NOTES", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_NOTES", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_IS_MILESTONE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MILESTONE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_MILESTONE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MILESTONE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_IS_SUMMARY", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_SUMMARY", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_SUMMARY", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_SUMMARY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_IS_SUBPROJ", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_SUBPROJ", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_SUBPROJ", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_SUBPROJ", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_change_flag", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "change_flag", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_change_flag", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "change_flag", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_IS_OVERALLOCATED", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_OVERALLOCATED", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_OVERALLOCATED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_OVERALLOCATED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_IS_CRITICAL", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_CRITICAL", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_CRITICAL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_CRITICAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IGNORES_RES_CALENDAR", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IGNORES_RES_CALENDAR", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_EFFORT_DRIVEN", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_EFFORT_DRIVEN", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_EXTERNAL", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_EXTERNAL", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_MANUALLY_SCHEDULED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MANUALLY_SCHEDULED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_ACTIVE", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_ACTIVE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_IS_MARKED", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_IS_MARKED", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OVERTIME_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OVERTIME_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OVERTIME_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OVERTIME_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_ACT_OVERTIME_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_OVERTIME_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_ACT_OVERTIME_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_OVERTIME_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_OVERTIME_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OVERTIME_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_OVERTIME_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_OVERTIME_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_ACT_OVERTIME_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_OVERTIME_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_ACT_OVERTIME_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACT_OVERTIME_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_INDEX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_INDEX", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_INDEX", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_INDEX", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DUR_VARIANCE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR_VARIANCE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DUR_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DUR_VARIANCE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_START_VARIANCE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_START_VARIANCE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_START_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_START_VARIANCE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FINISH_VARIANCE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FINISH_VARIANCE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FINISH_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FINISH_VARIANCE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_COST_VARIANCE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST_VARIANCE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_COST_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_COST_VARIANCE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_WORK_VARIANCE", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WORK_VARIANCE", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_WORK_VARIANCE", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_WORK_VARIANCE", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DELIVERABLE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DELIVERABLE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DELIVERABLE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_DELIVERABLE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_DELIVERABLE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BUDGET_COST", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BUDGET_COST", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BUDGET_COST", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BUDGET_COST", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BUDGET_WORK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BUDGET_WORK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BUDGET_WORK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_PRIORITY", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PRIORITY", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_PRIORITY", Global.System.Data.SqlDbType.SmallInt, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_PRIORITY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_ACWP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACWP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_ACWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_ACWP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BCWP", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BCWP", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BCWP", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BCWP", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_BCWS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BCWS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_BCWS", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_BCWS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_SPI", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_SPI", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_SPI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_SPI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TCPI", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TCPI", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TCPI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TCPI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_VAC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_VAC", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_VAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_VAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_EAC", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EAC", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_EAC", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EAC", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_CV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_CV", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_CV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_CV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_CPI", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_CPI", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_CPI", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_CPI", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_SV", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_SV", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_SV", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_SV", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_EARLY_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EARLY_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_EARLY_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EARLY_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_EARLY_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EARLY_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_EARLY_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_EARLY_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_LATE_START", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LATE_START", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_LATE_START", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LATE_START", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_LATE_FINISH", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LATE_FINISH", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_LATE_FINISH", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LATE_FINISH", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_LEVELING_DELAY", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LEVELING_DELAY", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_LEVELING_DELAY", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_LEVELING_DELAY", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_HYPERLINK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_HYPERLINK", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_HYPERLINK_ADDRESS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK_ADDRESS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_HYPERLINK_ADDRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK_ADDRESS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_HYPERLINK_SUBADDRESS", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK_SUBADDRESS", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_HYPERLINK_SUBADDRESS", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_HYPERLINK_SUBADDRESS", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_TOTAL_SLACK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TOTAL_SLACK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_TOTAL_SLACK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_TOTAL_SLACK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_TASK_FREE_SLACK", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FREE_SLACK", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TASK_FREE_SLACK", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TASK_FREE_SLACK", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update( _
                    ByVal PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_UID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_ID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_PARENT_UID As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_GUID As String,  _
                    ByVal TASK_PARENT_GUID As String,  _
                    ByVal TASK_START_DATE As Global.System.Nullable(Of Date),  _
                    ByVal TASK_FINISH_DATE As Global.System.Nullable(Of Date),  _
                    ByVal TASK_WBS As String,  _
                    ByVal TASK_NAME As String,  _
                    ByVal TASK_RES_NAME As String,  _
                    ByVal TASK_OUTLINE_LEVEL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_OUTLINE_NUM As String,  _
                    ByVal TASK_PCT_COMP As Global.System.Nullable(Of Short),  _
                    ByVal TASK_PCT_WORK_COMP As Global.System.Nullable(Of Short),  _
                    ByVal TASK_PHY_PCT_COMP As Global.System.Nullable(Of Short),  _
                    ByVal TASK_ACT_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_ACT_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_ACT_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_REM_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR1 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR2 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR3 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR4 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR5 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR6 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR7 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR8 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR9 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR10 As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DATE10 As Global.System.Nullable(Of Date),  _
                    ByVal TASK_TEXT1 As String,  _
                    ByVal TASK_TEXT2 As String,  _
                    ByVal TASK_TEXT3 As String,  _
                    ByVal TASK_TEXT4 As String,  _
                    ByVal TASK_TEXT5 As String,  _
                    ByVal TASK_TEXT6 As String,  _
                    ByVal TASK_TEXT7 As String,  _
                    ByVal TASK_TEXT8 As String,  _
                    ByVal TASK_TEXT9 As String,  _
                    ByVal TASK_TEXT10 As String,  _
                    ByVal TASK_TEXT11 As String,  _
                    ByVal TASK_TEXT12 As String,  _
                    ByVal TASK_TEXT13 As String,  _
                    ByVal TASK_TEXT14 As String,  _
                    ByVal TASK_TEXT15 As String,  _
                    ByVal TASK_TEXT16 As String,  _
                    ByVal TASK_TEXT17 As String,  _
                    ByVal TASK_TEXT18 As String,  _
                    ByVal TASK_TEXT19 As String,  _
                    ByVal TASK_TEXT20 As String,  _
                    ByVal TASK_TEXT21 As String,  _
                    ByVal TASK_TEXT22 As String,  _
                    ByVal TASK_TEXT23 As String,  _
                    ByVal TASK_TEXT24 As String,  _
                    ByVal TASK_TEXT25 As String,  _
                    ByVal TASK_TEXT26 As String,  _
                    ByVal TASK_TEXT27 As String,  _
                    ByVal TASK_TEXT28 As String,  _
                    ByVal TASK_TEXT29 As String,  _
                    ByVal TASK_TEXT30 As String,  _
                    ByVal TASK_BASE_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE1_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE2_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE3_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE4_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE5_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE6_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE7_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE8_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE9_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE10_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_BASE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE1_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE2_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE3_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE4_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE5_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE6_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE7_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE8_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE9_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE10_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE1_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE2_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE3_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE4_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE5_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE6_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE7_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE8_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE9_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE10_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE1_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE2_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE3_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE4_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE5_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE6_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE7_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE8_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE9_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE10_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BASE_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE1_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE2_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE3_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE4_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE5_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE6_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE7_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE8_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE9_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE10_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal TASK_BASE_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE1_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE2_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE3_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE4_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE5_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE6_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE7_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE8_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE9_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE10_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE1_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE2_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE3_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE4_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE5_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE6_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE7_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE8_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE9_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BASE10_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_OUTLINECODE1_GUID As String,  _
                    ByVal TASK_OUTLINECODE2_GUID As String,  _
                    ByVal TASK_OUTLINECODE3_GUID As String,  _
                    ByVal TASK_OUTLINECODE4_GUID As String,  _
                    ByVal TASK_OUTLINECODE5_GUID As String,  _
                    ByVal TASK_OUTLINECODE6_GUID As String,  _
                    ByVal TASK_OUTLINECODE7_GUID As String,  _
                    ByVal TASK_OUTLINECODE8_GUID As String,  _
                    ByVal TASK_OUTLINECODE9_GUID As String,  _
                    ByVal TASK_OUTLINECODE10_GUID As String,  _
                    ByVal TASK_DEADLINE As Global.System.Nullable(Of Date),  _
                    ByVal TASK_NOTES As String,  _
                    ByVal TASK_IS_MILESTONE As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IS_SUMMARY As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IS_SUBPROJ As Global.System.Nullable(Of Boolean),  _
                    ByVal change_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IS_OVERALLOCATED As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IS_CRITICAL As Global.System.Nullable(Of Boolean),  _
                    ByVal TASK_IGNORES_RES_CALENDAR As Boolean,  _
                    ByVal TASK_IS_EFFORT_DRIVEN As Boolean,  _
                    ByVal TASK_IS_EXTERNAL As Boolean,  _
                    ByVal TASK_IS_MANUALLY_SCHEDULED As Boolean,  _
                    ByVal TASK_IS_ACTIVE As Boolean,  _
                    ByVal TASK_IS_MARKED As Boolean,  _
                    ByVal TASK_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_INDEX As Global.System.Nullable(Of Integer),  _
                    ByVal TASK_DUR_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_START_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_FINISH_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_COST_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_WORK_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_PRIORITY As Global.System.Nullable(Of Short),  _
                    ByVal TASK_ACWP As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BCWP As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_BCWS As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_SPI As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_TCPI As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_VAC As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_EAC As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_CV As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_CPI As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_SV As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_EARLY_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_EARLY_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_LATE_START As Global.System.Nullable(Of Date),  _
                    ByVal TASK_LATE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal TASK_LEVELING_DELAY As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_HYPERLINK As String,  _
                    ByVal TASK_HYPERLINK_ADDRESS As String,  _
                    ByVal TASK_HYPERLINK_SUBADDRESS As String,  _
                    ByVal TASK_TOTAL_SLACK As Global.System.Nullable(Of Decimal),  _
                    ByVal TASK_FREE_SLACK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_PROJ_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_UID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_ID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_PARENT_UID As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_GUID As String,  _
                    ByVal Original_TASK_PARENT_GUID As String,  _
                    ByVal Original_TASK_START_DATE As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_FINISH_DATE As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_WBS As String,  _
                    ByVal Original_TASK_NAME As String,  _
                    ByVal Original_TASK_RES_NAME As String,  _
                    ByVal Original_TASK_OUTLINE_LEVEL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_OUTLINE_NUM As String,  _
                    ByVal Original_TASK_PCT_COMP As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_PCT_WORK_COMP As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_PHY_PCT_COMP As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_ACT_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_ACT_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_ACT_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_REM_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_ACT_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_REM_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR1 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR2 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR3 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR4 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR5 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR6 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR7 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR8 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR9 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR10 As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_FLAG1 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG2 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG3 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG4 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG5 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG6 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG7 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG8 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG9 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG10 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG11 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG12 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG13 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG14 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG15 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG16 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG17 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG18 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG19 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_FLAG20 As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_NUM1 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM2 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM3 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM4 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM5 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM6 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM7 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM8 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM9 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM10 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM11 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM12 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM13 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM14 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM15 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM16 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM17 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM18 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM19 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_NUM20 As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_DATE1 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE2 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE3 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE4 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE5 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE6 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE7 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE8 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE9 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DATE10 As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_TEXT1 As String,  _
                    ByVal Original_TASK_TEXT2 As String,  _
                    ByVal Original_TASK_TEXT3 As String,  _
                    ByVal Original_TASK_TEXT4 As String,  _
                    ByVal Original_TASK_TEXT5 As String,  _
                    ByVal Original_TASK_TEXT6 As String,  _
                    ByVal Original_TASK_TEXT7 As String,  _
                    ByVal Original_TASK_TEXT8 As String,  _
                    ByVal Original_TASK_TEXT9 As String,  _
                    ByVal Original_TASK_TEXT10 As String,  _
                    ByVal Original_TASK_TEXT11 As String,  _
                    ByVal Original_TASK_TEXT12 As String,  _
                    ByVal Original_TASK_TEXT13 As String,  _
                    ByVal Original_TASK_TEXT14 As String,  _
                    ByVal Original_TASK_TEXT15 As String,  _
                    ByVal Original_TASK_TEXT16 As String,  _
                    ByVal Original_TASK_TEXT17 As String,  _
                    ByVal Original_TASK_TEXT18 As String,  _
                    ByVal Original_TASK_TEXT19 As String,  _
                    ByVal Original_TASK_TEXT20 As String,  _
                    ByVal Original_TASK_TEXT21 As String,  _
                    ByVal Original_TASK_TEXT22 As String,  _
                    ByVal Original_TASK_TEXT23 As String,  _
                    ByVal Original_TASK_TEXT24 As String,  _
                    ByVal Original_TASK_TEXT25 As String,  _
                    ByVal Original_TASK_TEXT26 As String,  _
                    ByVal Original_TASK_TEXT27 As String,  _
                    ByVal Original_TASK_TEXT28 As String,  _
                    ByVal Original_TASK_TEXT29 As String,  _
                    ByVal Original_TASK_TEXT30 As String,  _
                    ByVal Original_TASK_BASE_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE1_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE2_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE3_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE4_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE5_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE6_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE7_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE8_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE9_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE10_DUR As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_BASE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE1_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE2_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE3_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE4_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE5_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE6_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE7_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE8_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE9_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE10_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE1_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE2_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE3_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE4_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE5_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE6_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE7_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE8_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE9_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE10_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE1_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE2_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE3_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE4_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE5_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE6_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE7_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE8_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE9_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE10_FIXED_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BASE_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE1_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE2_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE3_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE4_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE5_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE6_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE7_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE8_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE9_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE10_FIXED_COST_ACCRUAL As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_BASE_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE1_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE2_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE3_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE4_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE5_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE6_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE7_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE8_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE9_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE10_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE1_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE2_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE3_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE4_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE5_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE6_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE7_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE8_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE9_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BASE10_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_OUTLINECODE1_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE2_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE3_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE4_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE5_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE6_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE7_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE8_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE9_GUID As String,  _
                    ByVal Original_TASK_OUTLINECODE10_GUID As String,  _
                    ByVal Original_TASK_DEADLINE As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_NOTES As String,  _
                    ByVal Original_TASK_IS_MILESTONE As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IS_SUMMARY As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IS_SUBPROJ As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_change_flag As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IS_OVERALLOCATED As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IS_CRITICAL As Global.System.Nullable(Of Boolean),  _
                    ByVal Original_TASK_IGNORES_RES_CALENDAR As Boolean,  _
                    ByVal Original_TASK_IS_EFFORT_DRIVEN As Boolean,  _
                    ByVal Original_TASK_IS_EXTERNAL As Boolean,  _
                    ByVal Original_TASK_IS_MANUALLY_SCHEDULED As Boolean,  _
                    ByVal Original_TASK_IS_ACTIVE As Boolean,  _
                    ByVal Original_TASK_IS_MARKED As Boolean,  _
                    ByVal Original_TASK_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_ACT_OVERTIME_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_ACT_OVERTIME_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_INDEX As Global.System.Nullable(Of Integer),  _
                    ByVal Original_TASK_DUR_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_START_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_FINISH_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_COST_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_WORK_VARIANCE As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_DELIVERABLE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_DELIVERABLE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_BUDGET_COST As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BUDGET_WORK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_PRIORITY As Global.System.Nullable(Of Short),  _
                    ByVal Original_TASK_ACWP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BCWP As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_BCWS As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_SPI As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_TCPI As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_VAC As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_EAC As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_CV As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_CPI As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_SV As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_EARLY_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_EARLY_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_LATE_START As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_LATE_FINISH As Global.System.Nullable(Of Date),  _
                    ByVal Original_TASK_LEVELING_DELAY As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_HYPERLINK As String,  _
                    ByVal Original_TASK_HYPERLINK_ADDRESS As String,  _
                    ByVal Original_TASK_HYPERLINK_SUBADDRESS As String,  _
                    ByVal Original_TASK_TOTAL_SLACK As Global.System.Nullable(Of Decimal),  _
                    ByVal Original_TASK_FREE_SLACK As Global.System.Nullable(Of Decimal)) As Integer
            If (PROJ_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(PROJ_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (TASK_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(TASK_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (TASK_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(TASK_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (TASK_PARENT_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(TASK_PARENT_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (TASK_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("TASK_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(TASK_GUID,String)
            End If
            If (TASK_PARENT_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(TASK_PARENT_GUID,String)
            End If
            If (TASK_START_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(TASK_START_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (TASK_FINISH_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(TASK_FINISH_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (TASK_WBS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(TASK_WBS,String)
            End If
            If (TASK_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(TASK_NAME,String)
            End If
            If (TASK_RES_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(TASK_RES_NAME,String)
            End If
            If (TASK_OUTLINE_LEVEL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(TASK_OUTLINE_LEVEL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (TASK_OUTLINE_NUM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(TASK_OUTLINE_NUM,String)
            End If
            If (TASK_PCT_COMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(TASK_PCT_COMP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TASK_PCT_WORK_COMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TASK_PCT_WORK_COMP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (TASK_PHY_PCT_COMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TASK_PHY_PCT_COMP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TASK_ACT_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TASK_ACT_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (TASK_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(TASK_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(TASK_ACT_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (TASK_REM_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(TASK_REM_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(TASK_ACT_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (TASK_REM_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(TASK_REM_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (TASK_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(TASK_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(TASK_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(TASK_DUR1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(TASK_DUR2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(TASK_DUR3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(TASK_DUR4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(TASK_DUR5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(TASK_DUR6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(TASK_DUR7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(TASK_DUR8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(TASK_DUR9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(TASK_DUR10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(TASK_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(TASK_COST1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(TASK_COST2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(TASK_COST3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(TASK_COST4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(TASK_COST5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(TASK_COST6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(TASK_COST7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(TASK_COST8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(TASK_COST9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(TASK_COST10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(TASK_FLAG1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(TASK_FLAG2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(TASK_FLAG3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(TASK_FLAG4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(TASK_FLAG5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(TASK_FLAG6.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(TASK_FLAG7.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(TASK_FLAG8.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(TASK_FLAG9.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(TASK_FLAG10.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(TASK_FLAG11.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(TASK_FLAG12.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(TASK_FLAG13.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(TASK_FLAG14.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(TASK_FLAG15.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(TASK_FLAG16.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(TASK_FLAG17.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(TASK_FLAG18.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(TASK_FLAG19.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (TASK_FLAG20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(TASK_FLAG20.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(TASK_NUM1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(TASK_NUM2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(TASK_NUM3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(TASK_NUM4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(TASK_NUM5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(TASK_NUM6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(TASK_NUM7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(TASK_NUM8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(TASK_NUM9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(TASK_NUM10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(TASK_NUM11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(TASK_NUM12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(TASK_NUM13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(TASK_NUM14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(TASK_NUM15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(TASK_NUM16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(TASK_NUM17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(TASK_NUM18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(TASK_NUM19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            If (TASK_NUM20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(85).Value = CType(TASK_NUM20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(85).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(86).Value = CType(TASK_DATE1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(86).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(87).Value = CType(TASK_DATE2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(87).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(88).Value = CType(TASK_DATE3.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(88).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(89).Value = CType(TASK_DATE4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(89).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(90).Value = CType(TASK_DATE5.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(90).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(91).Value = CType(TASK_DATE6.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(91).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(92).Value = CType(TASK_DATE7.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(92).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(93).Value = CType(TASK_DATE8.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(93).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(94).Value = CType(TASK_DATE9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(94).Value = Global.System.DBNull.Value
            End If
            If (TASK_DATE10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(95).Value = CType(TASK_DATE10.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(95).Value = Global.System.DBNull.Value
            End If
            If (TASK_TEXT1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(96).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(96).Value = CType(TASK_TEXT1,String)
            End If
            If (TASK_TEXT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(97).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(97).Value = CType(TASK_TEXT2,String)
            End If
            If (TASK_TEXT3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(98).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(98).Value = CType(TASK_TEXT3,String)
            End If
            If (TASK_TEXT4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(99).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(99).Value = CType(TASK_TEXT4,String)
            End If
            If (TASK_TEXT5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(100).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(100).Value = CType(TASK_TEXT5,String)
            End If
            If (TASK_TEXT6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(101).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(101).Value = CType(TASK_TEXT6,String)
            End If
            If (TASK_TEXT7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(102).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(102).Value = CType(TASK_TEXT7,String)
            End If
            If (TASK_TEXT8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(103).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(103).Value = CType(TASK_TEXT8,String)
            End If
            If (TASK_TEXT9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(104).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(104).Value = CType(TASK_TEXT9,String)
            End If
            If (TASK_TEXT10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(105).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(105).Value = CType(TASK_TEXT10,String)
            End If
            If (TASK_TEXT11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(106).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(106).Value = CType(TASK_TEXT11,String)
            End If
            If (TASK_TEXT12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(107).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(107).Value = CType(TASK_TEXT12,String)
            End If
            If (TASK_TEXT13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(108).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(108).Value = CType(TASK_TEXT13,String)
            End If
            If (TASK_TEXT14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(109).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(109).Value = CType(TASK_TEXT14,String)
            End If
            If (TASK_TEXT15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(110).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(110).Value = CType(TASK_TEXT15,String)
            End If
            If (TASK_TEXT16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(111).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(111).Value = CType(TASK_TEXT16,String)
            End If
            If (TASK_TEXT17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(112).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(112).Value = CType(TASK_TEXT17,String)
            End If
            If (TASK_TEXT18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(113).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(113).Value = CType(TASK_TEXT18,String)
            End If
            If (TASK_TEXT19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(114).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(114).Value = CType(TASK_TEXT19,String)
            End If
            If (TASK_TEXT20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(115).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(115).Value = CType(TASK_TEXT20,String)
            End If
            If (TASK_TEXT21 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(116).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(116).Value = CType(TASK_TEXT21,String)
            End If
            If (TASK_TEXT22 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(117).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(117).Value = CType(TASK_TEXT22,String)
            End If
            If (TASK_TEXT23 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(118).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(118).Value = CType(TASK_TEXT23,String)
            End If
            If (TASK_TEXT24 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(119).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(119).Value = CType(TASK_TEXT24,String)
            End If
            If (TASK_TEXT25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(120).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(120).Value = CType(TASK_TEXT25,String)
            End If
            If (TASK_TEXT26 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(121).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(121).Value = CType(TASK_TEXT26,String)
            End If
            If (TASK_TEXT27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(122).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(122).Value = CType(TASK_TEXT27,String)
            End If
            If (TASK_TEXT28 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(123).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(123).Value = CType(TASK_TEXT28,String)
            End If
            If (TASK_TEXT29 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(124).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(124).Value = CType(TASK_TEXT29,String)
            End If
            If (TASK_TEXT30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(125).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(125).Value = CType(TASK_TEXT30,String)
            End If
            If (TASK_BASE_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(126).Value = CType(TASK_BASE_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(126).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(127).Value = CType(TASK_BASE1_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(127).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(128).Value = CType(TASK_BASE2_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(128).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(129).Value = CType(TASK_BASE3_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(129).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(130).Value = CType(TASK_BASE4_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(130).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(131).Value = CType(TASK_BASE5_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(131).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(132).Value = CType(TASK_BASE6_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(132).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(133).Value = CType(TASK_BASE7_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(133).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(134).Value = CType(TASK_BASE8_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(134).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(135).Value = CType(TASK_BASE9_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(135).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(136).Value = CType(TASK_BASE10_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(136).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(137).Value = CType(TASK_BASE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(137).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(138).Value = CType(TASK_BASE1_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(138).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(139).Value = CType(TASK_BASE2_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(139).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(140).Value = CType(TASK_BASE3_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(140).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(141).Value = CType(TASK_BASE4_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(141).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(142).Value = CType(TASK_BASE5_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(142).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(143).Value = CType(TASK_BASE6_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(143).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(144).Value = CType(TASK_BASE7_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(144).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(145).Value = CType(TASK_BASE8_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(145).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(146).Value = CType(TASK_BASE9_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(146).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(147).Value = CType(TASK_BASE10_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(147).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(148).Value = CType(TASK_BASE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(148).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(149).Value = CType(TASK_BASE1_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(149).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(150).Value = CType(TASK_BASE2_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(150).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(151).Value = CType(TASK_BASE3_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(151).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(152).Value = CType(TASK_BASE4_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(152).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(153).Value = CType(TASK_BASE5_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(153).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(154).Value = CType(TASK_BASE6_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(154).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(155).Value = CType(TASK_BASE7_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(155).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(156).Value = CType(TASK_BASE8_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(156).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(157).Value = CType(TASK_BASE9_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(157).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(158).Value = CType(TASK_BASE10_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(158).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(159).Value = CType(TASK_BASE_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(159).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(160).Value = CType(TASK_BASE1_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(160).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(161).Value = CType(TASK_BASE2_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(161).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(162).Value = CType(TASK_BASE3_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(162).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(163).Value = CType(TASK_BASE4_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(163).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(164).Value = CType(TASK_BASE5_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(164).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(165).Value = CType(TASK_BASE6_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(165).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(166).Value = CType(TASK_BASE7_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(166).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(167).Value = CType(TASK_BASE8_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(167).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(168).Value = CType(TASK_BASE9_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(168).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(169).Value = CType(TASK_BASE10_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(169).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(170).Value = CType(TASK_BASE_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(170).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(171).Value = CType(TASK_BASE1_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(171).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(172).Value = CType(TASK_BASE2_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(172).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(173).Value = CType(TASK_BASE3_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(173).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(174).Value = CType(TASK_BASE4_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(174).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(175).Value = CType(TASK_BASE5_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(175).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(176).Value = CType(TASK_BASE6_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(176).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(177).Value = CType(TASK_BASE7_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(177).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(178).Value = CType(TASK_BASE8_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(178).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(179).Value = CType(TASK_BASE9_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(179).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(180).Value = CType(TASK_BASE10_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(180).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(181).Value = CType(TASK_BASE_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(181).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(182).Value = CType(TASK_BASE1_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(182).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(183).Value = CType(TASK_BASE2_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(183).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(184).Value = CType(TASK_BASE3_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(184).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(185).Value = CType(TASK_BASE4_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(185).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(186).Value = CType(TASK_BASE5_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(186).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(187).Value = CType(TASK_BASE6_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(187).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(188).Value = CType(TASK_BASE7_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(188).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(189).Value = CType(TASK_BASE8_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(189).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(190).Value = CType(TASK_BASE9_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(190).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(191).Value = CType(TASK_BASE10_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(191).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(192).Value = CType(TASK_BASE_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(192).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(193).Value = CType(TASK_BASE1_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(193).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(194).Value = CType(TASK_BASE2_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(194).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(195).Value = CType(TASK_BASE3_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(195).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(196).Value = CType(TASK_BASE4_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(196).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(197).Value = CType(TASK_BASE5_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(197).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(198).Value = CType(TASK_BASE6_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(198).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(199).Value = CType(TASK_BASE7_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(199).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(200).Value = CType(TASK_BASE8_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(200).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(201).Value = CType(TASK_BASE9_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(201).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(202).Value = CType(TASK_BASE10_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(202).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(203).Value = CType(TASK_BASE_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(203).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(204).Value = CType(TASK_BASE1_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(204).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(205).Value = CType(TASK_BASE2_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(205).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(206).Value = CType(TASK_BASE3_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(206).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(207).Value = CType(TASK_BASE4_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(207).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(208).Value = CType(TASK_BASE5_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(208).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(209).Value = CType(TASK_BASE6_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(209).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(210).Value = CType(TASK_BASE7_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(210).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(211).Value = CType(TASK_BASE8_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(211).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(212).Value = CType(TASK_BASE9_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(212).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(213).Value = CType(TASK_BASE10_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(213).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(214).Value = CType(TASK_BASE_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(214).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(215).Value = CType(TASK_BASE1_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(215).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(216).Value = CType(TASK_BASE2_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(216).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(217).Value = CType(TASK_BASE3_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(217).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(218).Value = CType(TASK_BASE4_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(218).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(219).Value = CType(TASK_BASE5_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(219).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(220).Value = CType(TASK_BASE6_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(220).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(221).Value = CType(TASK_BASE7_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(221).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(222).Value = CType(TASK_BASE8_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(222).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(223).Value = CType(TASK_BASE9_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(223).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(224).Value = CType(TASK_BASE10_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(224).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(225).Value = CType(TASK_BASE_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(225).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(226).Value = CType(TASK_BASE1_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(226).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(227).Value = CType(TASK_BASE2_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(227).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(228).Value = CType(TASK_BASE3_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(228).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(229).Value = CType(TASK_BASE4_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(229).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(230).Value = CType(TASK_BASE5_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(230).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(231).Value = CType(TASK_BASE6_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(231).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(232).Value = CType(TASK_BASE7_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(232).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(233).Value = CType(TASK_BASE8_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(233).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(234).Value = CType(TASK_BASE9_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(234).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(235).Value = CType(TASK_BASE10_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(235).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(236).Value = CType(TASK_BASE_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(236).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE1_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(237).Value = CType(TASK_BASE1_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(237).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE2_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(238).Value = CType(TASK_BASE2_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(238).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE3_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(239).Value = CType(TASK_BASE3_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(239).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE4_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(240).Value = CType(TASK_BASE4_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(240).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE5_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(241).Value = CType(TASK_BASE5_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(241).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE6_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(242).Value = CType(TASK_BASE6_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(242).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE7_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(243).Value = CType(TASK_BASE7_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(243).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE8_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(244).Value = CType(TASK_BASE8_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(244).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE9_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(245).Value = CType(TASK_BASE9_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(245).Value = Global.System.DBNull.Value
            End If
            If (TASK_BASE10_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(246).Value = CType(TASK_BASE10_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(246).Value = Global.System.DBNull.Value
            End If
            If (TASK_OUTLINECODE1_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(247).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(247).Value = CType(TASK_OUTLINECODE1_GUID,String)
            End If
            If (TASK_OUTLINECODE2_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(248).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(248).Value = CType(TASK_OUTLINECODE2_GUID,String)
            End If
            If (TASK_OUTLINECODE3_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(249).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(249).Value = CType(TASK_OUTLINECODE3_GUID,String)
            End If
            If (TASK_OUTLINECODE4_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(250).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(250).Value = CType(TASK_OUTLINECODE4_GUID,String)
            End If
            If (TASK_OUTLINECODE5_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(251).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(251).Value = CType(TASK_OUTLINECODE5_GUID,String)
            End If
            If (TASK_OUTLINECODE6_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(252).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(252).Value = CType(TASK_OUTLINECODE6_GUID,String)
            End If
            If (TASK_OUTLINECODE7_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(253).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(253).Value = CType(TASK_OUTLINECODE7_GUID,String)
            End If
            If (TASK_OUTLINECODE8_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(254).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(254).Value = CType(TASK_OUTLINECODE8_GUID,String)
            End If
            If (TASK_OUTLINECODE9_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(255).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(255).Value = CType(TASK_OUTLINECODE9_GUID,String)
            End If
            If (TASK_OUTLINECODE10_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(256).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(256).Value = CType(TASK_OUTLINECODE10_GUID,String)
            End If
            If (TASK_DEADLINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(257).Value = CType(TASK_DEADLINE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(257).Value = Global.System.DBNull.Value
            End If
            If (TASK_NOTES Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(258).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(258).Value = CType(TASK_NOTES,String)
            End If
            If (TASK_IS_MILESTONE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(259).Value = CType(TASK_IS_MILESTONE.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(259).Value = Global.System.DBNull.Value
            End If
            If (TASK_IS_SUMMARY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(260).Value = CType(TASK_IS_SUMMARY.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(260).Value = Global.System.DBNull.Value
            End If
            If (TASK_IS_SUBPROJ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(261).Value = CType(TASK_IS_SUBPROJ.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(261).Value = Global.System.DBNull.Value
            End If
            If (change_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(262).Value = CType(change_flag.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(262).Value = Global.System.DBNull.Value
            End If
            If (TASK_IS_OVERALLOCATED.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(263).Value = CType(TASK_IS_OVERALLOCATED.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(263).Value = Global.System.DBNull.Value
            End If
            If (TASK_IS_CRITICAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(264).Value = CType(TASK_IS_CRITICAL.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(264).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(265).Value = CType(TASK_IGNORES_RES_CALENDAR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(266).Value = CType(TASK_IS_EFFORT_DRIVEN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(267).Value = CType(TASK_IS_EXTERNAL,Boolean)
            Me.Adapter.UpdateCommand.Parameters(268).Value = CType(TASK_IS_MANUALLY_SCHEDULED,Boolean)
            Me.Adapter.UpdateCommand.Parameters(269).Value = CType(TASK_IS_ACTIVE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(270).Value = CType(TASK_IS_MARKED,Boolean)
            If (TASK_OVERTIME_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(271).Value = CType(TASK_OVERTIME_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(271).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_OVERTIME_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(272).Value = CType(TASK_ACT_OVERTIME_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(272).Value = Global.System.DBNull.Value
            End If
            If (TASK_OVERTIME_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(273).Value = CType(TASK_OVERTIME_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(273).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACT_OVERTIME_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(274).Value = CType(TASK_ACT_OVERTIME_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(274).Value = Global.System.DBNull.Value
            End If
            If (TASK_INDEX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(275).Value = CType(TASK_INDEX.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(275).Value = Global.System.DBNull.Value
            End If
            If (TASK_DUR_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(276).Value = CType(TASK_DUR_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(276).Value = Global.System.DBNull.Value
            End If
            If (TASK_START_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(277).Value = CType(TASK_START_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(277).Value = Global.System.DBNull.Value
            End If
            If (TASK_FINISH_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(278).Value = CType(TASK_FINISH_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(278).Value = Global.System.DBNull.Value
            End If
            If (TASK_COST_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(279).Value = CType(TASK_COST_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(279).Value = Global.System.DBNull.Value
            End If
            If (TASK_WORK_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(280).Value = CType(TASK_WORK_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(280).Value = Global.System.DBNull.Value
            End If
            If (TASK_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(281).Value = CType(TASK_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(281).Value = Global.System.DBNull.Value
            End If
            If (TASK_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(282).Value = CType(TASK_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(282).Value = Global.System.DBNull.Value
            End If
            If (TASK_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(283).Value = CType(TASK_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(283).Value = Global.System.DBNull.Value
            End If
            If (TASK_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(284).Value = CType(TASK_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(284).Value = Global.System.DBNull.Value
            End If
            If (TASK_PRIORITY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(285).Value = CType(TASK_PRIORITY.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(285).Value = Global.System.DBNull.Value
            End If
            If (TASK_ACWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(286).Value = CType(TASK_ACWP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(286).Value = Global.System.DBNull.Value
            End If
            If (TASK_BCWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(287).Value = CType(TASK_BCWP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(287).Value = Global.System.DBNull.Value
            End If
            If (TASK_BCWS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(288).Value = CType(TASK_BCWS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(288).Value = Global.System.DBNull.Value
            End If
            If (TASK_SPI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(289).Value = CType(TASK_SPI.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(289).Value = Global.System.DBNull.Value
            End If
            If (TASK_TCPI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(290).Value = CType(TASK_TCPI.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(290).Value = Global.System.DBNull.Value
            End If
            If (TASK_VAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(291).Value = CType(TASK_VAC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(291).Value = Global.System.DBNull.Value
            End If
            If (TASK_EAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(292).Value = CType(TASK_EAC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(292).Value = Global.System.DBNull.Value
            End If
            If (TASK_CV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(293).Value = CType(TASK_CV.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(293).Value = Global.System.DBNull.Value
            End If
            If (TASK_CPI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(294).Value = CType(TASK_CPI.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(294).Value = Global.System.DBNull.Value
            End If
            If (TASK_SV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(295).Value = CType(TASK_SV.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(295).Value = Global.System.DBNull.Value
            End If
            If (TASK_EARLY_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(296).Value = CType(TASK_EARLY_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(296).Value = Global.System.DBNull.Value
            End If
            If (TASK_EARLY_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(297).Value = CType(TASK_EARLY_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(297).Value = Global.System.DBNull.Value
            End If
            If (TASK_LATE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(298).Value = CType(TASK_LATE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(298).Value = Global.System.DBNull.Value
            End If
            If (TASK_LATE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(299).Value = CType(TASK_LATE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(299).Value = Global.System.DBNull.Value
            End If
            If (TASK_LEVELING_DELAY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(300).Value = CType(TASK_LEVELING_DELAY.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(300).Value = Global.System.DBNull.Value
            End If
            If (TASK_HYPERLINK Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(301).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(301).Value = CType(TASK_HYPERLINK,String)
            End If
            If (TASK_HYPERLINK_ADDRESS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(302).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(302).Value = CType(TASK_HYPERLINK_ADDRESS,String)
            End If
            If (TASK_HYPERLINK_SUBADDRESS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(303).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(303).Value = CType(TASK_HYPERLINK_SUBADDRESS,String)
            End If
            If (TASK_TOTAL_SLACK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(304).Value = CType(TASK_TOTAL_SLACK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(304).Value = Global.System.DBNull.Value
            End If
            If (TASK_FREE_SLACK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(305).Value = CType(TASK_FREE_SLACK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(305).Value = Global.System.DBNull.Value
            End If
            If (Original_PROJ_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(307).Value = CType(Original_PROJ_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(306).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(307).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = CType(Original_TASK_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(308).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(309).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_ID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = CType(Original_TASK_ID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(310).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(311).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_PARENT_UID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = CType(Original_TASK_PARENT_UID.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(312).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(313).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_GUID Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_TASK_GUID")
            Else
                Me.Adapter.UpdateCommand.Parameters(314).Value = CType(Original_TASK_GUID,String)
            End If
            If (Original_TASK_PARENT_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(315).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(316).Value = CType(Original_TASK_PARENT_GUID,String)
            End If
            If (Original_TASK_START_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = CType(Original_TASK_START_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(317).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(318).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FINISH_DATE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = CType(Original_TASK_FINISH_DATE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(319).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(320).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_WBS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(321).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(322).Value = CType(Original_TASK_WBS,String)
            End If
            If (Original_TASK_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(323).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(324).Value = CType(Original_TASK_NAME,String)
            End If
            If (Original_TASK_RES_NAME Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(325).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(326).Value = CType(Original_TASK_RES_NAME,String)
            End If
            If (Original_TASK_OUTLINE_LEVEL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = CType(Original_TASK_OUTLINE_LEVEL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(327).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(328).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_OUTLINE_NUM Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(329).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(330).Value = CType(Original_TASK_OUTLINE_NUM,String)
            End If
            If (Original_TASK_PCT_COMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = CType(Original_TASK_PCT_COMP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(331).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(332).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_PCT_WORK_COMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = CType(Original_TASK_PCT_WORK_COMP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(333).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(334).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_PHY_PCT_COMP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = CType(Original_TASK_PHY_PCT_COMP.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(335).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(336).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_ACT_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = CType(Original_TASK_ACT_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(337).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(338).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_ACT_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = CType(Original_TASK_ACT_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(339).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(340).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = CType(Original_TASK_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(341).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(342).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_ACT_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = CType(Original_TASK_ACT_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(343).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(344).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_REM_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = CType(Original_TASK_REM_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(345).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(346).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_ACT_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = CType(Original_TASK_ACT_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(347).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(348).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_REM_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = CType(Original_TASK_REM_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(349).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(350).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = CType(Original_TASK_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(351).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(352).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = CType(Original_TASK_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(353).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(354).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = CType(Original_TASK_DUR1.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(355).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(356).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = CType(Original_TASK_DUR2.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(357).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(358).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = CType(Original_TASK_DUR3.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(359).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(360).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = CType(Original_TASK_DUR4.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(361).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(362).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = CType(Original_TASK_DUR5.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(363).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(364).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = CType(Original_TASK_DUR6.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(365).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(366).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = CType(Original_TASK_DUR7.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(367).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(368).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = CType(Original_TASK_DUR8.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(369).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(370).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = CType(Original_TASK_DUR9.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(371).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(372).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = CType(Original_TASK_DUR10.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(373).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(374).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = CType(Original_TASK_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(375).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(376).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = CType(Original_TASK_COST1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(377).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(378).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = CType(Original_TASK_COST2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(379).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(380).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = CType(Original_TASK_COST3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(381).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(382).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = CType(Original_TASK_COST4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(383).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(384).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = CType(Original_TASK_COST5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(385).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(386).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = CType(Original_TASK_COST6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(387).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(388).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = CType(Original_TASK_COST7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(389).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(390).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = CType(Original_TASK_COST8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(391).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(392).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = CType(Original_TASK_COST9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(393).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(394).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = CType(Original_TASK_COST10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(395).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(396).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = CType(Original_TASK_FLAG1.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(397).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(398).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = CType(Original_TASK_FLAG2.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(399).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(400).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = CType(Original_TASK_FLAG3.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(401).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(402).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = CType(Original_TASK_FLAG4.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(403).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(404).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = CType(Original_TASK_FLAG5.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(405).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(406).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = CType(Original_TASK_FLAG6.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(407).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(408).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = CType(Original_TASK_FLAG7.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(409).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(410).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = CType(Original_TASK_FLAG8.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(411).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(412).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = CType(Original_TASK_FLAG9.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(413).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(414).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = CType(Original_TASK_FLAG10.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(415).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(416).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = CType(Original_TASK_FLAG11.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(417).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(418).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = CType(Original_TASK_FLAG12.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(419).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(420).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = CType(Original_TASK_FLAG13.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(421).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(422).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(424).Value = CType(Original_TASK_FLAG14.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(423).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(424).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(426).Value = CType(Original_TASK_FLAG15.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(425).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(426).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(428).Value = CType(Original_TASK_FLAG16.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(427).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(428).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(429).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(430).Value = CType(Original_TASK_FLAG17.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(429).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(430).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(432).Value = CType(Original_TASK_FLAG18.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(431).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(432).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(434).Value = CType(Original_TASK_FLAG19.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(433).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(434).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FLAG20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(436).Value = CType(Original_TASK_FLAG20.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(435).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(436).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(437).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(438).Value = CType(Original_TASK_NUM1.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(437).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(438).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(440).Value = CType(Original_TASK_NUM2.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(439).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(440).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(442).Value = CType(Original_TASK_NUM3.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(441).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(442).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(443).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(444).Value = CType(Original_TASK_NUM4.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(443).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(444).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(445).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(446).Value = CType(Original_TASK_NUM5.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(445).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(446).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(447).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(448).Value = CType(Original_TASK_NUM6.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(447).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(448).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(449).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(450).Value = CType(Original_TASK_NUM7.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(449).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(450).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(451).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(452).Value = CType(Original_TASK_NUM8.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(451).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(452).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(453).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(454).Value = CType(Original_TASK_NUM9.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(453).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(454).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(455).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(456).Value = CType(Original_TASK_NUM10.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(455).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(456).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM11.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(457).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(458).Value = CType(Original_TASK_NUM11.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(457).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(458).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM12.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(459).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(460).Value = CType(Original_TASK_NUM12.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(459).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(460).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM13.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(461).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(462).Value = CType(Original_TASK_NUM13.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(461).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(462).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM14.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(463).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(464).Value = CType(Original_TASK_NUM14.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(463).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(464).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM15.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(465).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(466).Value = CType(Original_TASK_NUM15.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(465).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(466).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM16.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(467).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(468).Value = CType(Original_TASK_NUM16.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(467).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(468).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM17.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(469).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(470).Value = CType(Original_TASK_NUM17.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(469).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(470).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM18.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(471).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(472).Value = CType(Original_TASK_NUM18.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(471).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(472).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM19.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(473).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(474).Value = CType(Original_TASK_NUM19.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(473).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(474).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NUM20.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(475).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(476).Value = CType(Original_TASK_NUM20.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(475).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(476).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(477).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(478).Value = CType(Original_TASK_DATE1.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(477).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(478).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(479).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(480).Value = CType(Original_TASK_DATE2.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(479).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(480).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(481).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(482).Value = CType(Original_TASK_DATE3.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(481).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(482).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(483).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(484).Value = CType(Original_TASK_DATE4.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(483).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(484).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(485).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(486).Value = CType(Original_TASK_DATE5.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(485).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(486).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(487).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(488).Value = CType(Original_TASK_DATE6.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(487).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(488).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(489).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(490).Value = CType(Original_TASK_DATE7.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(489).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(490).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(491).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(492).Value = CType(Original_TASK_DATE8.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(491).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(492).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE9.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(493).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(494).Value = CType(Original_TASK_DATE9.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(493).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(494).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DATE10.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(495).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(496).Value = CType(Original_TASK_DATE10.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(495).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(496).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_TEXT1 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(497).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(498).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(497).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(498).Value = CType(Original_TASK_TEXT1,String)
            End If
            If (Original_TASK_TEXT2 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(499).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(500).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(499).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(500).Value = CType(Original_TASK_TEXT2,String)
            End If
            If (Original_TASK_TEXT3 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(501).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(502).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(501).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(502).Value = CType(Original_TASK_TEXT3,String)
            End If
            If (Original_TASK_TEXT4 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(503).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(504).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(503).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(504).Value = CType(Original_TASK_TEXT4,String)
            End If
            If (Original_TASK_TEXT5 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(505).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(506).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(505).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(506).Value = CType(Original_TASK_TEXT5,String)
            End If
            If (Original_TASK_TEXT6 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(507).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(508).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(507).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(508).Value = CType(Original_TASK_TEXT6,String)
            End If
            If (Original_TASK_TEXT7 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(509).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(510).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(509).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(510).Value = CType(Original_TASK_TEXT7,String)
            End If
            If (Original_TASK_TEXT8 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(511).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(512).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(511).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(512).Value = CType(Original_TASK_TEXT8,String)
            End If
            If (Original_TASK_TEXT9 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(513).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(514).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(513).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(514).Value = CType(Original_TASK_TEXT9,String)
            End If
            If (Original_TASK_TEXT10 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(515).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(516).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(515).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(516).Value = CType(Original_TASK_TEXT10,String)
            End If
            If (Original_TASK_TEXT11 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(517).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(518).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(517).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(518).Value = CType(Original_TASK_TEXT11,String)
            End If
            If (Original_TASK_TEXT12 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(519).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(520).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(519).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(520).Value = CType(Original_TASK_TEXT12,String)
            End If
            If (Original_TASK_TEXT13 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(521).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(522).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(521).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(522).Value = CType(Original_TASK_TEXT13,String)
            End If
            If (Original_TASK_TEXT14 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(523).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(524).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(523).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(524).Value = CType(Original_TASK_TEXT14,String)
            End If
            If (Original_TASK_TEXT15 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(525).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(526).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(525).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(526).Value = CType(Original_TASK_TEXT15,String)
            End If
            If (Original_TASK_TEXT16 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(527).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(528).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(527).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(528).Value = CType(Original_TASK_TEXT16,String)
            End If
            If (Original_TASK_TEXT17 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(529).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(530).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(529).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(530).Value = CType(Original_TASK_TEXT17,String)
            End If
            If (Original_TASK_TEXT18 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(531).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(532).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(531).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(532).Value = CType(Original_TASK_TEXT18,String)
            End If
            If (Original_TASK_TEXT19 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(533).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(534).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(533).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(534).Value = CType(Original_TASK_TEXT19,String)
            End If
            If (Original_TASK_TEXT20 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(535).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(536).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(535).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(536).Value = CType(Original_TASK_TEXT20,String)
            End If
            If (Original_TASK_TEXT21 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(537).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(538).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(537).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(538).Value = CType(Original_TASK_TEXT21,String)
            End If
            If (Original_TASK_TEXT22 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(539).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(540).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(539).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(540).Value = CType(Original_TASK_TEXT22,String)
            End If
            If (Original_TASK_TEXT23 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(541).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(542).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(541).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(542).Value = CType(Original_TASK_TEXT23,String)
            End If
            If (Original_TASK_TEXT24 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(543).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(544).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(543).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(544).Value = CType(Original_TASK_TEXT24,String)
            End If
            If (Original_TASK_TEXT25 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(545).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(546).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(545).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(546).Value = CType(Original_TASK_TEXT25,String)
            End If
            If (Original_TASK_TEXT26 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(547).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(548).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(547).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(548).Value = CType(Original_TASK_TEXT26,String)
            End If
            If (Original_TASK_TEXT27 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(549).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(550).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(549).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(550).Value = CType(Original_TASK_TEXT27,String)
            End If
            If (Original_TASK_TEXT28 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(551).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(552).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(551).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(552).Value = CType(Original_TASK_TEXT28,String)
            End If
            If (Original_TASK_TEXT29 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(553).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(554).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(553).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(554).Value = CType(Original_TASK_TEXT29,String)
            End If
            If (Original_TASK_TEXT30 Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(555).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(556).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(555).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(556).Value = CType(Original_TASK_TEXT30,String)
            End If
            If (Original_TASK_BASE_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(557).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(558).Value = CType(Original_TASK_BASE_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(557).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(558).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(559).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(560).Value = CType(Original_TASK_BASE1_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(559).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(560).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(561).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(562).Value = CType(Original_TASK_BASE2_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(561).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(562).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(563).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(564).Value = CType(Original_TASK_BASE3_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(563).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(564).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(565).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(566).Value = CType(Original_TASK_BASE4_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(565).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(566).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(567).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(568).Value = CType(Original_TASK_BASE5_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(567).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(568).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(569).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(570).Value = CType(Original_TASK_BASE6_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(569).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(570).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(571).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(572).Value = CType(Original_TASK_BASE7_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(571).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(572).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(573).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(574).Value = CType(Original_TASK_BASE8_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(573).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(574).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(575).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(576).Value = CType(Original_TASK_BASE9_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(575).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(576).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_DUR.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(577).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(578).Value = CType(Original_TASK_BASE10_DUR.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(577).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(578).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(579).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(580).Value = CType(Original_TASK_BASE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(579).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(580).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(581).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(582).Value = CType(Original_TASK_BASE1_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(581).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(582).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(583).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(584).Value = CType(Original_TASK_BASE2_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(583).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(584).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(585).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(586).Value = CType(Original_TASK_BASE3_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(585).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(586).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(587).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(588).Value = CType(Original_TASK_BASE4_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(587).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(588).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(589).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(590).Value = CType(Original_TASK_BASE5_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(589).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(590).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(591).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(592).Value = CType(Original_TASK_BASE6_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(591).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(592).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(593).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(594).Value = CType(Original_TASK_BASE7_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(593).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(594).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(595).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(596).Value = CType(Original_TASK_BASE8_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(595).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(596).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(597).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(598).Value = CType(Original_TASK_BASE9_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(597).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(598).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(599).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(600).Value = CType(Original_TASK_BASE10_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(599).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(600).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(601).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(602).Value = CType(Original_TASK_BASE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(601).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(602).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(603).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(604).Value = CType(Original_TASK_BASE1_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(603).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(604).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(605).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(606).Value = CType(Original_TASK_BASE2_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(605).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(606).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(607).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(608).Value = CType(Original_TASK_BASE3_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(607).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(608).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(609).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(610).Value = CType(Original_TASK_BASE4_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(609).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(610).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(611).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(612).Value = CType(Original_TASK_BASE5_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(611).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(612).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(613).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(614).Value = CType(Original_TASK_BASE6_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(613).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(614).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(615).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(616).Value = CType(Original_TASK_BASE7_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(615).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(616).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(617).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(618).Value = CType(Original_TASK_BASE8_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(617).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(618).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(619).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(620).Value = CType(Original_TASK_BASE9_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(619).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(620).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(621).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(622).Value = CType(Original_TASK_BASE10_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(621).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(622).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(623).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(624).Value = CType(Original_TASK_BASE_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(623).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(624).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(625).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(626).Value = CType(Original_TASK_BASE1_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(625).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(626).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(627).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(628).Value = CType(Original_TASK_BASE2_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(627).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(628).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(629).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(630).Value = CType(Original_TASK_BASE3_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(629).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(630).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(631).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(632).Value = CType(Original_TASK_BASE4_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(631).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(632).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(633).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(634).Value = CType(Original_TASK_BASE5_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(633).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(634).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(635).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(636).Value = CType(Original_TASK_BASE6_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(635).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(636).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(637).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(638).Value = CType(Original_TASK_BASE7_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(637).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(638).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(639).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(640).Value = CType(Original_TASK_BASE8_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(639).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(640).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(641).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(642).Value = CType(Original_TASK_BASE9_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(641).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(642).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(643).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(644).Value = CType(Original_TASK_BASE10_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(643).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(644).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(645).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(646).Value = CType(Original_TASK_BASE_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(645).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(646).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(647).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(648).Value = CType(Original_TASK_BASE1_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(647).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(648).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(649).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(650).Value = CType(Original_TASK_BASE2_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(649).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(650).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(651).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(652).Value = CType(Original_TASK_BASE3_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(651).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(652).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(653).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(654).Value = CType(Original_TASK_BASE4_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(653).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(654).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(655).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(656).Value = CType(Original_TASK_BASE5_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(655).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(656).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(657).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(658).Value = CType(Original_TASK_BASE6_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(657).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(658).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(659).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(660).Value = CType(Original_TASK_BASE7_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(659).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(660).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(661).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(662).Value = CType(Original_TASK_BASE8_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(661).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(662).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(663).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(664).Value = CType(Original_TASK_BASE9_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(663).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(664).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(665).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(666).Value = CType(Original_TASK_BASE10_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(665).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(666).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(667).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(668).Value = CType(Original_TASK_BASE_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(667).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(668).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(669).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(670).Value = CType(Original_TASK_BASE1_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(669).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(670).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(671).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(672).Value = CType(Original_TASK_BASE2_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(671).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(672).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(673).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(674).Value = CType(Original_TASK_BASE3_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(673).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(674).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(675).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(676).Value = CType(Original_TASK_BASE4_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(675).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(676).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(677).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(678).Value = CType(Original_TASK_BASE5_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(677).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(678).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(679).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(680).Value = CType(Original_TASK_BASE6_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(679).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(680).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(681).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(682).Value = CType(Original_TASK_BASE7_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(681).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(682).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(683).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(684).Value = CType(Original_TASK_BASE8_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(683).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(684).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(685).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(686).Value = CType(Original_TASK_BASE9_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(685).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(686).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(687).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(688).Value = CType(Original_TASK_BASE10_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(687).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(688).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(689).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(690).Value = CType(Original_TASK_BASE_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(689).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(690).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(691).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(692).Value = CType(Original_TASK_BASE1_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(691).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(692).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(693).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(694).Value = CType(Original_TASK_BASE2_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(693).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(694).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(695).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(696).Value = CType(Original_TASK_BASE3_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(695).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(696).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(697).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(698).Value = CType(Original_TASK_BASE4_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(697).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(698).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(699).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(700).Value = CType(Original_TASK_BASE5_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(699).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(700).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(701).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(702).Value = CType(Original_TASK_BASE6_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(701).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(702).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(703).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(704).Value = CType(Original_TASK_BASE7_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(703).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(704).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(705).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(706).Value = CType(Original_TASK_BASE8_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(705).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(706).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(707).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(708).Value = CType(Original_TASK_BASE9_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(707).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(708).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(709).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(710).Value = CType(Original_TASK_BASE10_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(709).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(710).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(711).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(712).Value = CType(Original_TASK_BASE_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(711).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(712).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(713).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(714).Value = CType(Original_TASK_BASE1_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(713).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(714).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(715).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(716).Value = CType(Original_TASK_BASE2_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(715).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(716).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(717).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(718).Value = CType(Original_TASK_BASE3_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(717).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(718).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(719).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(720).Value = CType(Original_TASK_BASE4_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(719).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(720).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(721).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(722).Value = CType(Original_TASK_BASE5_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(721).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(722).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(723).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(724).Value = CType(Original_TASK_BASE6_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(723).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(724).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(725).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(726).Value = CType(Original_TASK_BASE7_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(725).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(726).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(727).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(728).Value = CType(Original_TASK_BASE8_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(727).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(728).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(729).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(730).Value = CType(Original_TASK_BASE9_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(729).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(730).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_FIXED_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(731).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(732).Value = CType(Original_TASK_BASE10_FIXED_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(731).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(732).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(733).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(734).Value = CType(Original_TASK_BASE_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(733).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(734).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(735).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(736).Value = CType(Original_TASK_BASE1_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(735).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(736).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(737).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(738).Value = CType(Original_TASK_BASE2_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(737).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(738).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(739).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(740).Value = CType(Original_TASK_BASE3_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(739).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(740).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(741).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(742).Value = CType(Original_TASK_BASE4_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(741).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(742).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(743).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(744).Value = CType(Original_TASK_BASE5_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(743).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(744).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(745).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(746).Value = CType(Original_TASK_BASE6_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(745).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(746).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(747).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(748).Value = CType(Original_TASK_BASE7_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(747).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(748).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(749).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(750).Value = CType(Original_TASK_BASE8_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(749).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(750).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(751).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(752).Value = CType(Original_TASK_BASE9_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(751).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(752).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_FIXED_COST_ACCRUAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(753).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(754).Value = CType(Original_TASK_BASE10_FIXED_COST_ACCRUAL.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(753).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(754).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(755).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(756).Value = CType(Original_TASK_BASE_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(755).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(756).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(757).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(758).Value = CType(Original_TASK_BASE1_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(757).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(758).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(759).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(760).Value = CType(Original_TASK_BASE2_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(759).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(760).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(761).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(762).Value = CType(Original_TASK_BASE3_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(761).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(762).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(763).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(764).Value = CType(Original_TASK_BASE4_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(763).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(764).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(765).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(766).Value = CType(Original_TASK_BASE5_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(765).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(766).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(767).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(768).Value = CType(Original_TASK_BASE6_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(767).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(768).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(769).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(770).Value = CType(Original_TASK_BASE7_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(769).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(770).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(771).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(772).Value = CType(Original_TASK_BASE8_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(771).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(772).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(773).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(774).Value = CType(Original_TASK_BASE9_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(773).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(774).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(775).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(776).Value = CType(Original_TASK_BASE10_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(775).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(776).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(777).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(778).Value = CType(Original_TASK_BASE_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(777).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(778).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE1_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(779).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(780).Value = CType(Original_TASK_BASE1_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(779).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(780).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE2_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(781).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(782).Value = CType(Original_TASK_BASE2_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(781).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(782).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE3_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(783).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(784).Value = CType(Original_TASK_BASE3_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(783).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(784).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE4_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(785).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(786).Value = CType(Original_TASK_BASE4_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(785).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(786).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE5_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(787).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(788).Value = CType(Original_TASK_BASE5_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(787).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(788).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE6_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(789).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(790).Value = CType(Original_TASK_BASE6_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(789).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(790).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE7_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(791).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(792).Value = CType(Original_TASK_BASE7_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(791).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(792).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE8_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(793).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(794).Value = CType(Original_TASK_BASE8_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(793).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(794).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE9_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(795).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(796).Value = CType(Original_TASK_BASE9_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(795).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(796).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BASE10_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(797).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(798).Value = CType(Original_TASK_BASE10_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(797).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(798).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_OUTLINECODE1_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(799).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(800).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(799).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(800).Value = CType(Original_TASK_OUTLINECODE1_GUID,String)
            End If
            If (Original_TASK_OUTLINECODE2_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(801).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(802).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(801).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(802).Value = CType(Original_TASK_OUTLINECODE2_GUID,String)
            End If
            If (Original_TASK_OUTLINECODE3_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(803).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(804).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(803).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(804).Value = CType(Original_TASK_OUTLINECODE3_GUID,String)
            End If
            If (Original_TASK_OUTLINECODE4_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(805).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(806).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(805).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(806).Value = CType(Original_TASK_OUTLINECODE4_GUID,String)
            End If
            If (Original_TASK_OUTLINECODE5_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(807).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(808).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(807).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(808).Value = CType(Original_TASK_OUTLINECODE5_GUID,String)
            End If
            If (Original_TASK_OUTLINECODE6_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(809).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(810).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(809).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(810).Value = CType(Original_TASK_OUTLINECODE6_GUID,String)
            End If
            If (Original_TASK_OUTLINECODE7_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(811).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(812).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(811).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(812).Value = CType(Original_TASK_OUTLINECODE7_GUID,String)
            End If
            If (Original_TASK_OUTLINECODE8_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(813).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(814).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(813).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(814).Value = CType(Original_TASK_OUTLINECODE8_GUID,String)
            End If
            If (Original_TASK_OUTLINECODE9_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(815).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(816).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(815).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(816).Value = CType(Original_TASK_OUTLINECODE9_GUID,String)
            End If
            If (Original_TASK_OUTLINECODE10_GUID Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(817).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(818).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(817).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(818).Value = CType(Original_TASK_OUTLINECODE10_GUID,String)
            End If
            If (Original_TASK_DEADLINE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(819).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(820).Value = CType(Original_TASK_DEADLINE.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(819).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(820).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_NOTES Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(821).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(822).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(821).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(822).Value = CType(Original_TASK_NOTES,String)
            End If
            If (Original_TASK_IS_MILESTONE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(823).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(824).Value = CType(Original_TASK_IS_MILESTONE.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(823).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(824).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_IS_SUMMARY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(825).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(826).Value = CType(Original_TASK_IS_SUMMARY.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(825).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(826).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_IS_SUBPROJ.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(827).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(828).Value = CType(Original_TASK_IS_SUBPROJ.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(827).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(828).Value = Global.System.DBNull.Value
            End If
            If (Original_change_flag.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(829).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(830).Value = CType(Original_change_flag.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(829).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(830).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_IS_OVERALLOCATED.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(831).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(832).Value = CType(Original_TASK_IS_OVERALLOCATED.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(831).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(832).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_IS_CRITICAL.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(833).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(834).Value = CType(Original_TASK_IS_CRITICAL.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(833).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(834).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(835).Value = CType(Original_TASK_IGNORES_RES_CALENDAR,Boolean)
            Me.Adapter.UpdateCommand.Parameters(836).Value = CType(Original_TASK_IS_EFFORT_DRIVEN,Boolean)
            Me.Adapter.UpdateCommand.Parameters(837).Value = CType(Original_TASK_IS_EXTERNAL,Boolean)
            Me.Adapter.UpdateCommand.Parameters(838).Value = CType(Original_TASK_IS_MANUALLY_SCHEDULED,Boolean)
            Me.Adapter.UpdateCommand.Parameters(839).Value = CType(Original_TASK_IS_ACTIVE,Boolean)
            Me.Adapter.UpdateCommand.Parameters(840).Value = CType(Original_TASK_IS_MARKED,Boolean)
            If (Original_TASK_OVERTIME_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(841).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(842).Value = CType(Original_TASK_OVERTIME_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(841).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(842).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_ACT_OVERTIME_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(843).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(844).Value = CType(Original_TASK_ACT_OVERTIME_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(843).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(844).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_OVERTIME_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(845).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(846).Value = CType(Original_TASK_OVERTIME_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(845).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(846).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_ACT_OVERTIME_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(847).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(848).Value = CType(Original_TASK_ACT_OVERTIME_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(847).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(848).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_INDEX.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(849).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(850).Value = CType(Original_TASK_INDEX.Value,Integer)
            Else
                Me.Adapter.UpdateCommand.Parameters(849).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(850).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DUR_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(851).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(852).Value = CType(Original_TASK_DUR_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(851).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(852).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_START_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(853).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(854).Value = CType(Original_TASK_START_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(853).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(854).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FINISH_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(855).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(856).Value = CType(Original_TASK_FINISH_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(855).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(856).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_COST_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(857).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(858).Value = CType(Original_TASK_COST_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(857).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(858).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_WORK_VARIANCE.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(859).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(860).Value = CType(Original_TASK_WORK_VARIANCE.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(859).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(860).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DELIVERABLE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(861).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(862).Value = CType(Original_TASK_DELIVERABLE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(861).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(862).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_DELIVERABLE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(863).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(864).Value = CType(Original_TASK_DELIVERABLE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(863).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(864).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BUDGET_COST.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(865).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(866).Value = CType(Original_TASK_BUDGET_COST.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(865).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(866).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BUDGET_WORK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(867).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(868).Value = CType(Original_TASK_BUDGET_WORK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(867).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(868).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_PRIORITY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(869).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(870).Value = CType(Original_TASK_PRIORITY.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(869).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(870).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_ACWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(871).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(872).Value = CType(Original_TASK_ACWP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(871).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(872).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BCWP.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(873).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(874).Value = CType(Original_TASK_BCWP.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(873).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(874).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_BCWS.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(875).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(876).Value = CType(Original_TASK_BCWS.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(875).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(876).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_SPI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(877).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(878).Value = CType(Original_TASK_SPI.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(877).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(878).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_TCPI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(879).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(880).Value = CType(Original_TASK_TCPI.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(879).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(880).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_VAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(881).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(882).Value = CType(Original_TASK_VAC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(881).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(882).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_EAC.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(883).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(884).Value = CType(Original_TASK_EAC.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(883).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(884).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_CV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(885).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(886).Value = CType(Original_TASK_CV.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(885).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(886).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_CPI.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(887).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(888).Value = CType(Original_TASK_CPI.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(887).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(888).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_SV.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(889).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(890).Value = CType(Original_TASK_SV.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(889).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(890).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_EARLY_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(891).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(892).Value = CType(Original_TASK_EARLY_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(891).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(892).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_EARLY_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(893).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(894).Value = CType(Original_TASK_EARLY_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(893).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(894).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_LATE_START.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(895).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(896).Value = CType(Original_TASK_LATE_START.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(895).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(896).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_LATE_FINISH.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(897).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(898).Value = CType(Original_TASK_LATE_FINISH.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(897).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(898).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_LEVELING_DELAY.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(899).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(900).Value = CType(Original_TASK_LEVELING_DELAY.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(899).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(900).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_HYPERLINK Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(901).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(902).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(901).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(902).Value = CType(Original_TASK_HYPERLINK,String)
            End If
            If (Original_TASK_HYPERLINK_ADDRESS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(903).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(904).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(903).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(904).Value = CType(Original_TASK_HYPERLINK_ADDRESS,String)
            End If
            If (Original_TASK_HYPERLINK_SUBADDRESS Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(905).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(906).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(905).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(906).Value = CType(Original_TASK_HYPERLINK_SUBADDRESS,String)
            End If
            If (Original_TASK_TOTAL_SLACK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(907).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(908).Value = CType(Original_TASK_TOTAL_SLACK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(907).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(908).Value = Global.System.DBNull.Value
            End If
            If (Original_TASK_FREE_SLACK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(909).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(910).Value = CType(Original_TASK_FREE_SLACK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(909).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(910).Value = Global.System.DBNull.Value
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
