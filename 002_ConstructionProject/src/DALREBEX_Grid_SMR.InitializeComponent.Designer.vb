Partial Class DALREBEX_Grid_SMR
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_Grid_SMR))
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SGrid_SMR = New WinFrame.WinGrid.WinGrid()
        Me.TaskName = New WinFrame.WinGrid.GridColumn()
        Me.CodeName = New WinFrame.WinGrid.GridColumn()
        Me.Main = New WinFrame.WinGrid.Specialized.GridBooleanColumn()
        Me.Subcontractor = New WinFrame.WinGrid.GridColumn()
        Me.FValue = New WinFrame.WinGrid.GridColumn()
        Me.Measure = New WinFrame.WinGrid.GridColumn()
        Me.Duration = New WinFrame.WinGrid.GridColumn()
        Me.Performance = New WinFrame.WinGrid.GridColumn()
        Me.Start = New WinFrame.WinGrid.Specialized.GridDateTimeColumn()
        Me.Finish = New WinFrame.WinGrid.Specialized.GridDateTimeColumn()
        Me.ItemCostINdetailed = New WinFrame.WinGrid.Specialized.GridCheckBoxColumn()
        Me.ItemCostIN = New WinFrame.WinGrid.GridColumn()
        Me.ItemCostOUTdetailed = New WinFrame.WinGrid.Specialized.GridCheckBoxColumn()
        Me.ItemCostOUT = New WinFrame.WinGrid.GridColumn()
        Me.CostIN = New WinFrame.WinGrid.GridColumn()
        Me.Procure = New WinFrame.WinGrid.Specialized.GridButtonColumn()
        Me.CostOUT = New WinFrame.WinGrid.GridColumn()
        Me.MarginAdd = New WinFrame.WinGrid.GridColumn()
        Me.Progress = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.FactFValue = New WinFrame.WinGrid.GridColumn()
        Me.FactCostIN = New WinFrame.WinGrid.GridColumn()
        Me.ActsIN = New WinFrame.WinGrid.Specialized.GridButtonColumn()
        Me.FactCostOUT = New WinFrame.WinGrid.GridColumn()
        Me.ActsOUT = New WinFrame.WinGrid.Specialized.GridButtonColumn()
        Me.ContractsIN = New WinFrame.WinGrid.GridColumn()
        Me.ContractsOUT = New WinFrame.WinGrid.GridColumn()
        Me.TaskID = New WinFrame.WinGrid.GridColumn()
        Me.AssgID = New WinFrame.WinGrid.GridColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI1_ChngMeasure = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI2_ChngSupplier = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI3_AddResource = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI32_FromResList = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI31_FromProcurements = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI33_FromEntPool = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI4_DeleteResource = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI5_EqualVA = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI6_Scale = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI7_SetComplexTask = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewCONtaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeforeSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfterSlectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.CheckBox2_ShowActs = New System.Windows.Forms.CheckBox()
        Me.CheckBox1_ShowCode = New System.Windows.Forms.CheckBox()
        Me.GroupBox1_VSReports = New System.Windows.Forms.GroupBox()
        Me.Button1_ShowReport = New System.Windows.Forms.Button()
        Me.ComboBox1_Reports = New System.Windows.Forms.ComboBox()
        Me.Button3_Print = New System.Windows.Forms.Button()
        Me.Button2_PageSetup = New System.Windows.Forms.Button()
        Me.Button2_Undo = New System.Windows.Forms.Button()
        Me.Button1_Cancel = New System.Windows.Forms.Button()
        Me.ToolTip1_Undo = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelProvider_SMR = New System.Windows.Forms.HelpProvider()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1_VSReports.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SGrid_SMR)
        Me.HelProvider_SMR.SetShowHelp(Me.SplitContainer1.Panel1, CType(resources.GetObject("SplitContainer1.Panel1.ShowHelp"), Boolean))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.HelProvider_SMR.SetShowHelp(Me.SplitContainer1.Panel2, CType(resources.GetObject("SplitContainer1.Panel2.ShowHelp"), Boolean))
        Me.HelProvider_SMR.SetShowHelp(Me.SplitContainer1, CType(resources.GetObject("SplitContainer1.ShowHelp"), Boolean))
        '
        'SGrid_SMR
        '
        CType(Me.SGrid_SMR, System.Windows.Forms.Control).AllowDrop = True
        CType(Me.SGrid_SMR, WinFrame.WinGrid.WinGridBase).AllowPaste = True
        Me.SGrid_SMR.AllowRowResize = True
        Me.SGrid_SMR.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.TaskName, Me.CodeName, Me.Main, Me.Subcontractor, Me.FValue, Me.Measure, Me.Duration, Me.Performance, Me.Start, Me.Finish, Me.ItemCostINdetailed, Me.ItemCostIN, Me.ItemCostOUTdetailed, Me.ItemCostOUT, Me.CostIN, Me.Procure, Me.CostOUT, Me.MarginAdd, Me.Progress, Me.FactFValue, Me.FactCostIN, Me.ActsIN, Me.FactCostOUT, Me.ActsOUT, Me.ContractsIN, Me.ContractsOUT, Me.TaskID, Me.AssgID})
        CType(Me.SGrid_SMR, System.Windows.Forms.Control).ContextMenuStrip = Me.ContextMenuStrip1
        resources.ApplyResources(Me.SGrid_SMR, "SGrid_SMR")
        Me.SGrid_SMR.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
        Me.HelProvider_SMR.SetHelpKeyword(Me.SGrid_SMR, resources.GetString("SGrid_SMR.HelpKeyword"))
        Me.HelProvider_SMR.SetHelpNavigator(Me.SGrid_SMR, CType(resources.GetObject("SGrid_SMR.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelProvider_SMR.SetHelpString(Me.SGrid_SMR, resources.GetString("SGrid_SMR.HelpString"))
        Me.SGrid_SMR.KeyboardEditMode = WinFrame.WinGrid.KeyboardEditMode.Both
        Me.SGrid_SMR.MouseEditMode = WinFrame.WinGrid.MouseEditMode.SingleClick
        CType(Me.SGrid_SMR, System.Windows.Forms.Control).Name = "SGrid_SMR"
        Office2007Renderer1.ColorScheme = WinFrame.WinGrid.Rendering.Office2007ColorScheme.Blue
        Office2007Renderer1.ColumnShade = WinFrame.WinGrid.Rendering.ColumnShadeType.None
        Office2007Renderer1.GroupHeaderStyle = WinFrame.WinGrid.Rendering.Office2007GroupHeaderStyle.Default
        CType(Me.SGrid_SMR, WinFrame.WinGrid.WinGridBase).Renderer = Office2007Renderer1
        Me.SGrid_SMR.RowEditMode = WinFrame.WinGrid.RowEditMode.BeginEdit
        Me.SGrid_SMR.RowHighlightType = WinFrame.WinGrid.RowHighlightType.CurrentClick
        Me.SGrid_SMR.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Cell
        Me.HelProvider_SMR.SetShowHelp(Me.SGrid_SMR, CType(resources.GetObject("SGrid_SMR.ShowHelp"), Boolean))
        Me.SGrid_SMR.ShowRowHeaders = True
        '
        'TaskName
        '
        Me.TaskName.DataPropertyName = "TaskName"
        Me.TaskName.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        resources.ApplyResources(Me.TaskName, "TaskName")
        Me.TaskName.Width = 350
        '
        'CodeName
        '
        Me.CodeName.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.CodeName.DataPropertyName = "CodeName"
        Me.CodeName.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.CodeName, "CodeName")
        Me.CodeName.Width = 70
        '
        'Main
        '
        Me.Main.AllowEditing = False
        Me.Main.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.DataType
        Me.Main.DataPropertyName = "Main"
        Me.Main.DisplayType = WinFrame.WinGrid.BooleanDisplayType.CheckBox
        Me.Main.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Main.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Main, "Main")
        Me.Main.Width = 20
        '
        'Subcontractor
        '
        Me.Subcontractor.AllowEditing = False
        Me.Subcontractor.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Subcontractor.DataPropertyName = "Subcontractor"
        Me.Subcontractor.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Subcontractor.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Subcontractor, "Subcontractor")
        Me.Subcontractor.MinimumWidth = 70
        '
        'FValue
        '
        Me.FValue.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.FValue.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FValue.DataPropertyName = "FValue"
        Me.FValue.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.FValue.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FValue, "FValue")
        Me.FValue.MinimumWidth = 35
        '
        'Measure
        '
        Me.Measure.AllowEditing = False
        Me.Measure.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Measure.DataPropertyName = "Measure"
        Me.Measure.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Measure.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Measure, "Measure")
        Me.Measure.MinimumWidth = 30
        Me.Measure.Width = 50
        '
        'Duration
        '
        Me.Duration.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.Duration.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Duration.DataPropertyName = "Duration"
        Me.Duration.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Duration.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Duration, "Duration")
        Me.Duration.MinimumWidth = 40
        '
        'Performance
        '
        Me.Performance.DataPropertyName = "Performance"
        Me.Performance.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Performance.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Performance, "Performance")
        Me.Performance.MinimumWidth = 50
        Me.Performance.Width = 80
        '
        'Start
        '
        Me.Start.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.Start.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.DataType
        Me.Start.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Start.DataFormatString = "{0:d}"
        Me.Start.DataPropertyName = "Start"
        Me.Start.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.Start.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Start.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Start, "Start")
        Me.Start.MinimumWidth = 70
        '
        'Finish
        '
        Me.Finish.AllowEditing = False
        Me.Finish.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.Finish.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.DataType
        Me.Finish.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Finish.DataFormatString = "{0:d}"
        Me.Finish.DataPropertyName = "Finish"
        Me.Finish.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.Finish.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Finish.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Finish, "Finish")
        Me.Finish.MinimumWidth = 70
        '
        'ItemCostINdetailed
        '
        Me.ItemCostINdetailed.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.ItemCostINdetailed.DataPropertyName = "ItemCostINdetailed"
        Me.ItemCostINdetailed.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ItemCostINdetailed, "ItemCostINdetailed")
        Me.ItemCostINdetailed.Width = 20
        '
        'ItemCostIN
        '
        Me.ItemCostIN.DataPropertyName = "ItemCostIN"
        Me.ItemCostIN.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.ItemCostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ItemCostIN, "ItemCostIN")
        Me.ItemCostIN.MinimumWidth = 80
        '
        'ItemCostOUTdetailed
        '
        Me.ItemCostOUTdetailed.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.ItemCostOUTdetailed.DataPropertyName = "ItemCostOUTdetailed"
        Me.ItemCostOUTdetailed.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ItemCostOUTdetailed, "ItemCostOUTdetailed")
        Me.ItemCostOUTdetailed.Width = 20
        '
        'ItemCostOUT
        '
        Me.ItemCostOUT.DataPropertyName = "ItemCostOUT"
        Me.ItemCostOUT.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.ItemCostOUT.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ItemCostOUT, "ItemCostOUT")
        Me.ItemCostOUT.MinimumWidth = 80
        '
        'CostIN
        '
        Me.CostIN.AllowEditing = False
        Me.CostIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.CostIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.CostIN.DataPropertyName = "CostIN"
        Me.CostIN.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.CostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.CostIN, "CostIN")
        Me.CostIN.MinimumWidth = 90
        '
        'Procure
        '
        Me.Procure.AllowEditing = False
        Me.Procure.DataPropertyName = "Procure"
        Me.Procure.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Procure.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Procure, "Procure")
        Me.Procure.MinimumWidth = 80
        Me.Procure.Width = 80
        '
        'CostOUT
        '
        Me.CostOUT.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.CostOUT.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.CostOUT.DataPropertyName = "CostOUT"
        Me.CostOUT.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.CostOUT.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.CostOUT, "CostOUT")
        Me.CostOUT.MinimumWidth = 90
        '
        'MarginAdd
        '
        Me.MarginAdd.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.MarginAdd.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.MarginAdd.DataPropertyName = "MarginAdd"
        Me.MarginAdd.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.MarginAdd.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.MarginAdd, "MarginAdd")
        Me.MarginAdd.MinimumWidth = 40
        '
        'Progress
        '
        Me.Progress.AllowEditing = False
        Me.Progress.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.DataType
        Me.Progress.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Progress.DataFormatString = "{0:P0}"
        Me.Progress.DataPropertyName = "Progress"
        Me.Progress.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Progress.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Progress, "Progress")
        Me.Progress.Width = 50
        '
        'FactFValue
        '
        Me.FactFValue.AllowEditing = False
        Me.FactFValue.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactFValue.DataPropertyName = "FactFValue"
        Me.FactFValue.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.FactFValue.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FactFValue, "FactFValue")
        Me.FactFValue.MinimumWidth = 60
        Me.FactFValue.Width = 60
        '
        'FactCostIN
        '
        Me.FactCostIN.AllowEditing = False
        Me.FactCostIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.FactCostIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactCostIN.DataPropertyName = "FactCostIN"
        Me.FactCostIN.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.FactCostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FactCostIN, "FactCostIN")
        Me.FactCostIN.MinimumWidth = 90
        '
        'ActsIN
        '
        Me.ActsIN.AllowEditing = False
        Me.ActsIN.DataPropertyName = "ActsIN"
        Me.ActsIN.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.ActsIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ActsIN, "ActsIN")
        Me.ActsIN.Width = 90
        '
        'FactCostOUT
        '
        Me.FactCostOUT.AllowEditing = False
        Me.FactCostOUT.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.FactCostOUT.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactCostOUT.DataPropertyName = "FactCostOUT"
        Me.FactCostOUT.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.FactCostOUT.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FactCostOUT, "FactCostOUT")
        Me.FactCostOUT.MinimumWidth = 90
        '
        'ActsOUT
        '
        Me.ActsOUT.AllowEditing = False
        Me.ActsOUT.DataPropertyName = "ActsOUT"
        Me.ActsOUT.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.ActsOUT.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ActsOUT, "ActsOUT")
        Me.ActsOUT.Width = 90
        '
        'ContractsIN
        '
        Me.ContractsIN.AllowEditing = False
        Me.ContractsIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.ContractsIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.ContractsIN.DataPropertyName = "ContractsIN"
        Me.ContractsIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ContractsIN, "ContractsIN")
        Me.ContractsIN.MinimumWidth = 90
        Me.ContractsIN.Visible = False
        '
        'ContractsOUT
        '
        Me.ContractsOUT.AllowEditing = False
        Me.ContractsOUT.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Cells
        Me.ContractsOUT.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.ContractsOUT.DataPropertyName = "ContractsOUT"
        Me.ContractsOUT.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ContractsOUT, "ContractsOUT")
        Me.ContractsOUT.MinimumWidth = 90
        Me.ContractsOUT.Visible = False
        '
        'TaskID
        '
        Me.TaskID.AllowEditing = False
        Me.TaskID.DataPropertyName = "TaskID"
        Me.TaskID.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.TaskID, "TaskID")
        Me.TaskID.Visible = False
        '
        'AssgID
        '
        Me.AssgID.AllowEditing = False
        Me.AssgID.DataPropertyName = "AssgID"
        Me.AssgID.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.AssgID, "AssgID")
        Me.AssgID.Visible = False
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI1_ChngMeasure, Me.TSMI2_ChngSupplier, Me.TSMI3_AddResource, Me.TSMI4_DeleteResource, Me.TSMI5_EqualVA, Me.TSMI6_Scale, Me.TSMI7_SetComplexTask, Me.AddNewCONtaskToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.HelProvider_SMR.SetShowHelp(Me.ContextMenuStrip1, CType(resources.GetObject("ContextMenuStrip1.ShowHelp"), Boolean))
        Me.ContextMenuStrip1.ShowImageMargin = False
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'TSMI1_ChngMeasure
        '
        Me.TSMI1_ChngMeasure.Name = "TSMI1_ChngMeasure"
        resources.ApplyResources(Me.TSMI1_ChngMeasure, "TSMI1_ChngMeasure")
        '
        'TSMI2_ChngSupplier
        '
        Me.TSMI2_ChngSupplier.Name = "TSMI2_ChngSupplier"
        resources.ApplyResources(Me.TSMI2_ChngSupplier, "TSMI2_ChngSupplier")
        '
        'TSMI3_AddResource
        '
        Me.TSMI3_AddResource.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI32_FromResList, Me.TSMI31_FromProcurements, Me.TSMI33_FromEntPool})
        Me.TSMI3_AddResource.Name = "TSMI3_AddResource"
        resources.ApplyResources(Me.TSMI3_AddResource, "TSMI3_AddResource")
        '
        'TSMI32_FromResList
        '
        Me.TSMI32_FromResList.Name = "TSMI32_FromResList"
        resources.ApplyResources(Me.TSMI32_FromResList, "TSMI32_FromResList")
        '
        'TSMI31_FromProcurements
        '
        Me.TSMI31_FromProcurements.Name = "TSMI31_FromProcurements"
        resources.ApplyResources(Me.TSMI31_FromProcurements, "TSMI31_FromProcurements")
        '
        'TSMI33_FromEntPool
        '
        Me.TSMI33_FromEntPool.Image = My.Resources.DALREBEX_Resources.BuildTeam
        Me.TSMI33_FromEntPool.Name = "TSMI33_FromEntPool"
        resources.ApplyResources(Me.TSMI33_FromEntPool, "TSMI33_FromEntPool")
        '
        'TSMI4_DeleteResource
        '
        Me.TSMI4_DeleteResource.Name = "TSMI4_DeleteResource"
        resources.ApplyResources(Me.TSMI4_DeleteResource, "TSMI4_DeleteResource")
        '
        'TSMI5_EqualVA
        '
        Me.TSMI5_EqualVA.Name = "TSMI5_EqualVA"
        resources.ApplyResources(Me.TSMI5_EqualVA, "TSMI5_EqualVA")
        '
        'TSMI6_Scale
        '
        Me.TSMI6_Scale.Name = "TSMI6_Scale"
        resources.ApplyResources(Me.TSMI6_Scale, "TSMI6_Scale")
        '
        'TSMI7_SetComplexTask
        '
        Me.TSMI7_SetComplexTask.Name = "TSMI7_SetComplexTask"
        resources.ApplyResources(Me.TSMI7_SetComplexTask, "TSMI7_SetComplexTask")
        '
        'AddNewCONtaskToolStripMenuItem
        '
        Me.AddNewCONtaskToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeforeSelectedToolStripMenuItem, Me.AfterSlectedToolStripMenuItem, Me.AddSummaryToolStripMenuItem})
        Me.AddNewCONtaskToolStripMenuItem.Name = "AddNewCONtaskToolStripMenuItem"
        resources.ApplyResources(Me.AddNewCONtaskToolStripMenuItem, "AddNewCONtaskToolStripMenuItem")
        '
        'BeforeSelectedToolStripMenuItem
        '
        Me.BeforeSelectedToolStripMenuItem.Image = My.Resources.DALREBEX_Resources.LeftTopArrow
        Me.BeforeSelectedToolStripMenuItem.Name = "BeforeSelectedToolStripMenuItem"
        resources.ApplyResources(Me.BeforeSelectedToolStripMenuItem, "BeforeSelectedToolStripMenuItem")
        '
        'AfterSlectedToolStripMenuItem
        '
        Me.AfterSlectedToolStripMenuItem.Image = My.Resources.DALREBEX_Resources.LeftBotArrow
        Me.AfterSlectedToolStripMenuItem.Name = "AfterSlectedToolStripMenuItem"
        resources.ApplyResources(Me.AfterSlectedToolStripMenuItem, "AfterSlectedToolStripMenuItem")
        '
        'AddSummaryToolStripMenuItem
        '
        Me.AddSummaryToolStripMenuItem.Name = "AddSummaryToolStripMenuItem"
        resources.ApplyResources(Me.AddSummaryToolStripMenuItem, "AddSummaryToolStripMenuItem")
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.CheckBox2_ShowActs)
        Me.SplitContainer2.Panel1.Controls.Add(Me.CheckBox1_ShowCode)
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1_VSReports)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button3_Print)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2_PageSetup)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2_Undo)
        Me.HelProvider_SMR.SetHelpKeyword(Me.SplitContainer2.Panel1, resources.GetString("SplitContainer2.Panel1.HelpKeyword"))
        Me.HelProvider_SMR.SetHelpNavigator(Me.SplitContainer2.Panel1, CType(resources.GetObject("SplitContainer2.Panel1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelProvider_SMR.SetShowHelp(Me.SplitContainer2.Panel1, CType(resources.GetObject("SplitContainer2.Panel1.ShowHelp"), Boolean))
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1_Cancel)
        Me.HelProvider_SMR.SetShowHelp(Me.SplitContainer2.Panel2, CType(resources.GetObject("SplitContainer2.Panel2.ShowHelp"), Boolean))
        Me.HelProvider_SMR.SetShowHelp(Me.SplitContainer2, CType(resources.GetObject("SplitContainer2.ShowHelp"), Boolean))
        '
        'CheckBox2_ShowActs
        '
        resources.ApplyResources(Me.CheckBox2_ShowActs, "CheckBox2_ShowActs")
        Me.CheckBox2_ShowActs.Name = "CheckBox2_ShowActs"
        Me.HelProvider_SMR.SetShowHelp(Me.CheckBox2_ShowActs, CType(resources.GetObject("CheckBox2_ShowActs.ShowHelp"), Boolean))
        Me.ToolTip1_Undo.SetToolTip(Me.CheckBox2_ShowActs, resources.GetString("CheckBox2_ShowActs.ToolTip"))
        Me.CheckBox2_ShowActs.UseVisualStyleBackColor = True
        '
        'CheckBox1_ShowCode
        '
        resources.ApplyResources(Me.CheckBox1_ShowCode, "CheckBox1_ShowCode")
        Me.CheckBox1_ShowCode.Name = "CheckBox1_ShowCode"
        Me.HelProvider_SMR.SetShowHelp(Me.CheckBox1_ShowCode, CType(resources.GetObject("CheckBox1_ShowCode.ShowHelp"), Boolean))
        Me.ToolTip1_Undo.SetToolTip(Me.CheckBox1_ShowCode, resources.GetString("CheckBox1_ShowCode.ToolTip"))
        Me.CheckBox1_ShowCode.UseVisualStyleBackColor = True
        '
        'GroupBox1_VSReports
        '
        Me.GroupBox1_VSReports.Controls.Add(Me.Button1_ShowReport)
        Me.GroupBox1_VSReports.Controls.Add(Me.ComboBox1_Reports)
        resources.ApplyResources(Me.GroupBox1_VSReports, "GroupBox1_VSReports")
        Me.GroupBox1_VSReports.Name = "GroupBox1_VSReports"
        Me.HelProvider_SMR.SetShowHelp(Me.GroupBox1_VSReports, CType(resources.GetObject("GroupBox1_VSReports.ShowHelp"), Boolean))
        Me.GroupBox1_VSReports.TabStop = False
        '
        'Button1_ShowReport
        '
        resources.ApplyResources(Me.Button1_ShowReport, "Button1_ShowReport")
        Me.Button1_ShowReport.Name = "Button1_ShowReport"
        Me.HelProvider_SMR.SetShowHelp(Me.Button1_ShowReport, CType(resources.GetObject("Button1_ShowReport.ShowHelp"), Boolean))
        Me.Button1_ShowReport.UseVisualStyleBackColor = True
        '
        'ComboBox1_Reports
        '
        Me.ComboBox1_Reports.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.ComboBox1_Reports, "ComboBox1_Reports")
        Me.ComboBox1_Reports.Name = "ComboBox1_Reports"
        Me.HelProvider_SMR.SetShowHelp(Me.ComboBox1_Reports, CType(resources.GetObject("ComboBox1_Reports.ShowHelp"), Boolean))
        Me.ToolTip1_Undo.SetToolTip(Me.ComboBox1_Reports, resources.GetString("ComboBox1_Reports.ToolTip"))
        '
        'Button3_Print
        '
        Me.Button3_Print.Image = My.Resources.DALREBEX_Resources.PrintButton
        resources.ApplyResources(Me.Button3_Print, "Button3_Print")
        Me.Button3_Print.Name = "Button3_Print"
        Me.HelProvider_SMR.SetShowHelp(Me.Button3_Print, CType(resources.GetObject("Button3_Print.ShowHelp"), Boolean))
        Me.ToolTip1_Undo.SetToolTip(Me.Button3_Print, resources.GetString("Button3_Print.ToolTip"))
        Me.Button3_Print.UseVisualStyleBackColor = True
        '
        'Button2_PageSetup
        '
        Me.Button2_PageSetup.Image = My.Resources.DALREBEX_Resources.PageSetupButton
        resources.ApplyResources(Me.Button2_PageSetup, "Button2_PageSetup")
        Me.Button2_PageSetup.Name = "Button2_PageSetup"
        Me.HelProvider_SMR.SetShowHelp(Me.Button2_PageSetup, CType(resources.GetObject("Button2_PageSetup.ShowHelp"), Boolean))
        Me.ToolTip1_Undo.SetToolTip(Me.Button2_PageSetup, resources.GetString("Button2_PageSetup.ToolTip"))
        Me.Button2_PageSetup.UseVisualStyleBackColor = True
        '
        'Button2_Undo
        '
        resources.ApplyResources(Me.Button2_Undo, "Button2_Undo")
        Me.Button2_Undo.Image = My.Resources.DALREBEX_Resources.UndoButton
        Me.Button2_Undo.Name = "Button2_Undo"
        Me.HelProvider_SMR.SetShowHelp(Me.Button2_Undo, CType(resources.GetObject("Button2_Undo.ShowHelp"), Boolean))
        Me.Button2_Undo.Tag = "Отменить последнее действие"
        Me.ToolTip1_Undo.SetToolTip(Me.Button2_Undo, resources.GetString("Button2_Undo.ToolTip"))
        Me.Button2_Undo.UseVisualStyleBackColor = True
        '
        'Button1_Cancel
        '
        Me.Button1_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button1_Cancel, "Button1_Cancel")
        Me.Button1_Cancel.Name = "Button1_Cancel"
        Me.HelProvider_SMR.SetShowHelp(Me.Button1_Cancel, CType(resources.GetObject("Button1_Cancel.ShowHelp"), Boolean))
        Me.Button1_Cancel.UseVisualStyleBackColor = True
        '
        'DALREBEX_Grid_SMR
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button1_Cancel
        Me.Controls.Add(Me.SplitContainer1)
        Me.HelpButton = True
        Me.HelProvider_SMR.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.HelProvider_SMR.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelProvider_SMR.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DALREBEX_Grid_SMR"
        Me.HelProvider_SMR.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.ToolTip1_Undo.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox1_VSReports.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
