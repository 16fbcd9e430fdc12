Partial Class SmetaRollUpManager
    Inherits System.Windows.Forms.Form

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Dim Office2007Renderer2 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SmetaRollUpManager))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.wgProject = New WinFrame.WinGrid.WinGrid()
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
        Me.ItemCostIN = New WinFrame.WinGrid.GridColumn()
        Me.ItemCostOUT = New WinFrame.WinGrid.GridColumn()
        Me.CostIN = New WinFrame.WinGrid.GridColumn()
        Me.CostOUT = New WinFrame.WinGrid.GridColumn()
        Me.MarginAdd = New WinFrame.WinGrid.GridColumn()
        Me.Progress = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.FactFValue = New WinFrame.WinGrid.GridColumn()
        Me.FactCostIN = New WinFrame.WinGrid.GridColumn()
        Me.FactCostOUT = New WinFrame.WinGrid.GridColumn()
        Me.ContractsIN = New WinFrame.WinGrid.GridColumn()
        Me.ContractsOUT = New WinFrame.WinGrid.GridColumn()
        Me.TaskID = New WinFrame.WinGrid.GridColumn()
        Me.AssgID = New WinFrame.WinGrid.GridColumn()
        Me.CtxMenuPjTasks = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BelowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteTaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.wgSmeta = New WinFrame.WinGrid.WinGrid()
        Me.gcCode = New WinFrame.WinGrid.GridColumn()
        Me.gcSmTaskName = New WinFrame.WinGrid.GridColumn()
        Me.gcFV = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.gcML = New WinFrame.WinGrid.GridColumn()
        Me.gcItemCost = New WinFrame.WinGrid.GridColumn()
        Me.gcCost = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.gcBudCost = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.gcMontajCost = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.gcEquipCost = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.gcPNRCost = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.gcOtherCosts = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.gcSmetaID = New WinFrame.WinGrid.GridColumn()
        Me.gcUASTS_ID = New WinFrame.WinGrid.GridColumn()
        Me.gcUASTS_ParentRazdelID = New WinFrame.WinGrid.GridColumn()
        Me.gcUASTS_TASK_ID = New WinFrame.WinGrid.GridColumn()
        Me.gcUASTS_TIP = New WinFrame.WinGrid.GridColumn()
        Me.gcUASTS_Type = New WinFrame.WinGrid.GridColumn()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.Undo = New System.Windows.Forms.ToolStripButton()
        Me.Exitform = New System.Windows.Forms.ToolStripButton()
        Me.tbOK = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbUpadatePj = New System.Windows.Forms.ToolStripButton()
        Me.tsbHideRolledUp = New System.Windows.Forms.ToolStripButton()
        Me.tsbLoadAll = New System.Windows.Forms.ToolStripButton()
        Me.SmetaType = New System.Windows.Forms.ToolStripButton()
        Me.tsbFavoriteRes = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbEquipCostTotalValue = New System.Windows.Forms.Label()
        Me.lbEquipCostTotal = New System.Windows.Forms.Label()
        Me.lbCostTotalValue = New System.Windows.Forms.Label()
        Me.lbCostTotal = New System.Windows.Forms.Label()
        Me.cbUseAsDefaultSCon = New System.Windows.Forms.CheckBox()
        Me.cbSubconValue = New System.Windows.Forms.ComboBox()
        Me.lbSubcon = New System.Windows.Forms.Label()
        Me.lbHelpInfo = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.CtxMenuPjTasks.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.SplitContainer1, 3)
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.wgProject)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.wgSmeta)
        Me.TableLayoutPanel1.SetRowSpan(Me.SplitContainer1, 2)
        '
        'wgProject
        '
        Me.wgProject.AllowDrop = True
        Me.wgProject.AllowPaste = True
        Me.wgProject.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.TaskName, Me.CodeName, Me.Main, Me.Subcontractor, Me.FValue, Me.Measure, Me.Duration, Me.Performance, Me.Start, Me.Finish, Me.ItemCostIN, Me.ItemCostOUT, Me.CostIN, Me.CostOUT, Me.MarginAdd, Me.Progress, Me.FactFValue, Me.FactCostIN, Me.FactCostOUT, Me.ContractsIN, Me.ContractsOUT, Me.TaskID, Me.AssgID})
        Me.wgProject.ContextMenuStrip = Me.CtxMenuPjTasks
        resources.ApplyResources(Me.wgProject, "wgProject")
        Me.wgProject.Name = "wgProject"
        Me.wgProject.Renderer = Office2007Renderer1
        Me.wgProject.RowHighlightType = WinFrame.WinGrid.RowHighlightType.ByRow
        Me.wgProject.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Row
        Me.wgProject.ShowRowHeaders = True
        '
        'TaskName
        '
        Me.TaskName.DataPropertyName = "TaskName"
        Me.TaskName.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        resources.ApplyResources(Me.TaskName, "TaskName")
        Me.TaskName.Width = 350
        '
        'CodeName
        '
        Me.CodeName.AllowEditing = False
        Me.CodeName.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.CodeName.DataPropertyName = "CodeName"
        Me.CodeName.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.CodeName, "CodeName")
        Me.CodeName.Visible = False
        Me.CodeName.Width = 70
        '
        'Main
        '
        Me.Main.AllowEditing = False
        Me.Main.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.ByInternalValue
        Me.Main.DataPropertyName = "Main"
        Me.Main.DisplayType = WinFrame.WinGrid.BooleanDisplayType.Image
        Me.Main.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.Main.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Main, "Main")
        Me.Main.Width = 20
        '
        'Subcontractor
        '
        Me.Subcontractor.AllowEditing = False
        Me.Subcontractor.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Subcontractor.DataPropertyName = "Subcontractor"
        Me.Subcontractor.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.Subcontractor.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Subcontractor, "Subcontractor")
        Me.Subcontractor.MinimumWidth = 70
        '
        'FValue
        '
        Me.FValue.AllowEditing = False
        Me.FValue.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
        Me.FValue.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FValue.DataPropertyName = "FValue"
        Me.FValue.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.FValue.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FValue, "FValue")
        Me.FValue.MinimumWidth = 35
        '
        'Measure
        '
        Me.Measure.AllowEditing = False
        Me.Measure.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Measure.DataPropertyName = "Measure"
        Me.Measure.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.Measure.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Measure, "Measure")
        Me.Measure.MinimumWidth = 30
        Me.Measure.Width = 50
        '
        'Duration
        '
        Me.Duration.AllowEditing = False
        Me.Duration.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
        Me.Duration.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Duration.DataPropertyName = "Duration"
        Me.Duration.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.Duration.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Duration, "Duration")
        Me.Duration.MinimumWidth = 40
        '
        'Performance
        '
        Me.Performance.AllowEditing = False
        Me.Performance.DataPropertyName = "Performance"
        Me.Performance.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.Performance.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Performance, "Performance")
        Me.Performance.MinimumWidth = 50
        Me.Performance.Width = 80
        '
        'Start
        '
        Me.Start.AllowEditing = False
        Me.Start.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
        Me.Start.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.ByInternalValue
        Me.Start.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Start.DataFormatString = "{0:d}"
        Me.Start.DataPropertyName = "Start"
        Me.Start.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.Start.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.Start.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Start, "Start")
        Me.Start.MinimumWidth = 70
        '
        'Finish
        '
        Me.Finish.AllowEditing = False
        Me.Finish.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
        Me.Finish.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.ByInternalValue
        Me.Finish.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Finish.DataFormatString = "{0:d}"
        Me.Finish.DataPropertyName = "Finish"
        Me.Finish.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.Finish.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.Finish.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Finish, "Finish")
        Me.Finish.MinimumWidth = 70
        '
        'ItemCostIN
        '
        Me.ItemCostIN.AllowEditing = False
        Me.ItemCostIN.DataPropertyName = "ItemCostIN"
        Me.ItemCostIN.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.ItemCostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ItemCostIN, "ItemCostIN")
        Me.ItemCostIN.MinimumWidth = 80
        '
        'ItemCostOUT
        '
        Me.ItemCostOUT.AllowEditing = False
        Me.ItemCostOUT.DataPropertyName = "ItemCostOUT"
        Me.ItemCostOUT.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.ItemCostOUT.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ItemCostOUT, "ItemCostOUT")
        Me.ItemCostOUT.MinimumWidth = 80
        '
        'CostIN
        '
        Me.CostIN.AllowEditing = False
        Me.CostIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
        Me.CostIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.CostIN.DataPropertyName = "CostIN"
        Me.CostIN.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.CostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.CostIN, "CostIN")
        Me.CostIN.MinimumWidth = 90
        '
        'CostOUT
        '
        Me.CostOUT.AllowEditing = False
        Me.CostOUT.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
        Me.CostOUT.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.CostOUT.DataPropertyName = "CostOUT"
        Me.CostOUT.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.CostOUT.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.CostOUT, "CostOUT")
        Me.CostOUT.MinimumWidth = 90
        '
        'MarginAdd
        '
        Me.MarginAdd.AllowEditing = False
        Me.MarginAdd.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
        Me.MarginAdd.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.MarginAdd.DataPropertyName = "MarginAdd"
        Me.MarginAdd.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.MarginAdd.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.MarginAdd, "MarginAdd")
        Me.MarginAdd.MinimumWidth = 40
        '
        'Progress
        '
        Me.Progress.AllowEditing = False
        Me.Progress.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.ByInternalValue
        Me.Progress.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Progress.DataFormatString = "{0:P0}"
        Me.Progress.DataPropertyName = "Progress"
        Me.Progress.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.Progress.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Progress, "Progress")
        Me.Progress.Width = 50
        '
        'FactFValue
        '
        Me.FactFValue.AllowEditing = False
        Me.FactFValue.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactFValue.DataPropertyName = "FactFValue"
        Me.FactFValue.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.FactFValue.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FactFValue, "FactFValue")
        Me.FactFValue.MinimumWidth = 60
        Me.FactFValue.Width = 60
        '
        'FactCostIN
        '
        Me.FactCostIN.AllowEditing = False
        Me.FactCostIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
        Me.FactCostIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactCostIN.DataPropertyName = "FactCostIN"
        Me.FactCostIN.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.FactCostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FactCostIN, "FactCostIN")
        Me.FactCostIN.MinimumWidth = 90
        '
        'FactCostOUT
        '
        Me.FactCostOUT.AllowEditing = False
        Me.FactCostOUT.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
        Me.FactCostOUT.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactCostOUT.DataPropertyName = "FactCostOUT"
        Me.FactCostOUT.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.FactCostOUT.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FactCostOUT, "FactCostOUT")
        Me.FactCostOUT.MinimumWidth = 90
        '
        'ContractsIN
        '
        Me.ContractsIN.AllowEditing = False
        Me.ContractsIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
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
        Me.ContractsOUT.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToDisplay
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
        'CtxMenuPjTasks
        '
        Me.CtxMenuPjTasks.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewToolStripMenuItem, Me.DeleteTaskToolStripMenuItem})
        Me.CtxMenuPjTasks.Name = "CtxMenuPjTasks"
        resources.ApplyResources(Me.CtxMenuPjTasks, "CtxMenuPjTasks")
        '
        'AddNewToolStripMenuItem
        '
        Me.AddNewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboveToolStripMenuItem, Me.BelowToolStripMenuItem, Me.AddSummaryToolStripMenuItem})
        Me.AddNewToolStripMenuItem.Name = "AddNewToolStripMenuItem"
        resources.ApplyResources(Me.AddNewToolStripMenuItem, "AddNewToolStripMenuItem")
        '
        'AboveToolStripMenuItem
        '
        Me.AboveToolStripMenuItem.Image = My.Resources.Resources.LeftTopArrow
        Me.AboveToolStripMenuItem.Name = "AboveToolStripMenuItem"
        resources.ApplyResources(Me.AboveToolStripMenuItem, "AboveToolStripMenuItem")
        '
        'BelowToolStripMenuItem
        '
        Me.BelowToolStripMenuItem.Image = My.Resources.Resources.LeftBotArrow
        Me.BelowToolStripMenuItem.Name = "BelowToolStripMenuItem"
        resources.ApplyResources(Me.BelowToolStripMenuItem, "BelowToolStripMenuItem")
        '
        'AddSummaryToolStripMenuItem
        '
        Me.AddSummaryToolStripMenuItem.Name = "AddSummaryToolStripMenuItem"
        resources.ApplyResources(Me.AddSummaryToolStripMenuItem, "AddSummaryToolStripMenuItem")
        '
        'DeleteTaskToolStripMenuItem
        '
        Me.DeleteTaskToolStripMenuItem.Name = "DeleteTaskToolStripMenuItem"
        resources.ApplyResources(Me.DeleteTaskToolStripMenuItem, "DeleteTaskToolStripMenuItem")
        '
        'wgSmeta
        '
        Me.wgSmeta.AllowDrop = True
        Me.wgSmeta.CellDragBehavior = WinFrame.WinGrid.CellDragBehavior.Excel2003
        Me.wgSmeta.CheckBoxes = True
        Me.wgSmeta.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.gcCode, Me.gcSmTaskName, Me.gcFV, Me.gcML, Me.gcItemCost, Me.gcCost, Me.gcBudCost, Me.gcMontajCost, Me.gcEquipCost, Me.gcPNRCost, Me.gcOtherCosts, Me.gcSmetaID, Me.gcUASTS_ID, Me.gcUASTS_ParentRazdelID, Me.gcUASTS_TASK_ID, Me.gcUASTS_TIP, Me.gcUASTS_Type})
        resources.ApplyResources(Me.wgSmeta, "wgSmeta")
        Me.wgSmeta.HideSelection = True
        Me.wgSmeta.Name = "wgSmeta"
        Me.wgSmeta.PrimaryColumn = Me.gcSmTaskName
        Me.wgSmeta.Renderer = Office2007Renderer2
        Me.wgSmeta.RowDragBehavior = WinFrame.WinGrid.RowDragBehavior.Standard
        Me.wgSmeta.RowEditMode = WinFrame.WinGrid.RowEditMode.EditOnF2
        Me.wgSmeta.RowHighlightType = WinFrame.WinGrid.RowHighlightType.ByRow
        Me.wgSmeta.ShowTreeButtons = True
        '
        'gcCode
        '
        Me.gcCode.AllowEditing = False
        Me.gcCode.DataPropertyName = "Code"
        Me.gcCode.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.gcCode.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.gcCode, "gcCode")
        Me.gcCode.Width = 60
        '
        'gcSmTaskName
        '
        Me.gcSmTaskName.AllowEditing = False
        Me.gcSmTaskName.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AutoSizeToCells
        Me.gcSmTaskName.ClipText = True
        Me.gcSmTaskName.DataPropertyName = "SmTaskName"
        Me.gcSmTaskName.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        resources.ApplyResources(Me.gcSmTaskName, "gcSmTaskName")
        Me.gcSmTaskName.Width = 400
        '
        'gcFV
        '
        Me.gcFV.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.gcFV.DataFormatString = "{0:N4}"
        Me.gcFV.DataPropertyName = "FV"
        Me.gcFV.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.gcFV.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.gcFV, "gcFV")
        Me.gcFV.Width = 80
        '
        'gcML
        '
        Me.gcML.DataPropertyName = "ML"
        Me.gcML.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.gcML.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.gcML, "gcML")
        Me.gcML.Width = 50
        '
        'gcItemCost
        '
        Me.gcItemCost.AllowEditing = False
        Me.gcItemCost.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.gcItemCost.DataPropertyName = "ItemCost"
        Me.gcItemCost.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.gcItemCost.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.gcItemCost, "gcItemCost")
        '
        'gcCost
        '
        Me.gcCost.AllowEditing = False
        Me.gcCost.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.gcCost.DataFormatString = "{0:N2}"
        Me.gcCost.DataPropertyName = "Cost"
        Me.gcCost.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        resources.ApplyResources(Me.gcCost, "gcCost")
        '
        'gcBudCost
        '
        Me.gcBudCost.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.gcBudCost.DataFormatString = "{0:N2}"
        Me.gcBudCost.DataPropertyName = "BudCost"
        Me.gcBudCost.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.gcBudCost.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.gcBudCost, "gcBudCost")
        Me.gcBudCost.Visible = False
        '
        'gcMontajCost
        '
        Me.gcMontajCost.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.gcMontajCost.DataFormatString = "{0:N2}"
        Me.gcMontajCost.DataPropertyName = "MontajCost"
        Me.gcMontajCost.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.gcMontajCost.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.gcMontajCost, "gcMontajCost")
        Me.gcMontajCost.Visible = False
        '
        'gcEquipCost
        '
        Me.gcEquipCost.AllowEditing = False
        Me.gcEquipCost.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.gcEquipCost.DataFormatString = "{0:N2}"
        Me.gcEquipCost.DataPropertyName = "EquipCost"
        Me.gcEquipCost.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.gcEquipCost.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.gcEquipCost, "gcEquipCost")
        '
        'gcPNRCost
        '
        Me.gcPNRCost.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.gcPNRCost.DataFormatString = "{0:N2}"
        Me.gcPNRCost.DataPropertyName = "PNRCost"
        Me.gcPNRCost.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.gcPNRCost.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.gcPNRCost, "gcPNRCost")
        Me.gcPNRCost.Visible = False
        '
        'gcOtherCosts
        '
        Me.gcOtherCosts.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.gcOtherCosts.DataFormatString = "{0:N2}"
        Me.gcOtherCosts.DataPropertyName = "OtherCost"
        Me.gcOtherCosts.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        Me.gcOtherCosts.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.gcOtherCosts, "gcOtherCosts")
        Me.gcOtherCosts.Visible = False
        '
        'gcSmetaID
        '
        Me.gcSmetaID.DataPropertyName = "SmetaID"
        Me.gcSmetaID.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        resources.ApplyResources(Me.gcSmetaID, "gcSmetaID")
        Me.gcSmetaID.Visible = False
        '
        'gcUASTS_ID
        '
        Me.gcUASTS_ID.DataPropertyName = "UASTS_ID"
        Me.gcUASTS_ID.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        resources.ApplyResources(Me.gcUASTS_ID, "gcUASTS_ID")
        Me.gcUASTS_ID.Visible = False
        '
        'gcUASTS_ParentRazdelID
        '
        Me.gcUASTS_ParentRazdelID.DataPropertyName = "UASTS_ParentRazdelID"
        Me.gcUASTS_ParentRazdelID.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        resources.ApplyResources(Me.gcUASTS_ParentRazdelID, "gcUASTS_ParentRazdelID")
        Me.gcUASTS_ParentRazdelID.Visible = False
        '
        'gcUASTS_TASK_ID
        '
        Me.gcUASTS_TASK_ID.DataPropertyName = "UASTS_TASK_ID"
        Me.gcUASTS_TASK_ID.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        resources.ApplyResources(Me.gcUASTS_TASK_ID, "gcUASTS_TASK_ID")
        Me.gcUASTS_TASK_ID.Visible = False
        '
        'gcUASTS_TIP
        '
        Me.gcUASTS_TIP.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.gcUASTS_TIP.DataPropertyName = "UASTS_TIP"
        Me.gcUASTS_TIP.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        resources.ApplyResources(Me.gcUASTS_TIP, "gcUASTS_TIP")
        Me.gcUASTS_TIP.Visible = False
        '
        'gcUASTS_Type
        '
        Me.gcUASTS_Type.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.gcUASTS_Type.DataPropertyName = "UASTS_Type"
        Me.gcUASTS_Type.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Constant
        resources.ApplyResources(Me.gcUASTS_Type, "gcUASTS_Type")
        Me.gcUASTS_Type.Visible = False
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lbHelpInfo, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ProgressBar1, 0, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'ToolStrip1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.ToolStrip1, 3)
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Undo, Me.Exitform, Me.tbOK, Me.ToolStripSeparator1, Me.tsbUpadatePj, Me.tsbHideRolledUp, Me.tsbLoadAll, Me.SmetaType, Me.tsbFavoriteRes})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'Undo
        '
        Me.Undo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Undo.Image = My.Resources.Resources.UndoButton
        resources.ApplyResources(Me.Undo, "Undo")
        Me.Undo.Name = "Undo"
        '
        'Exitform
        '
        Me.Exitform.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Exitform.Image = My.Resources.Resources.Exit2
        resources.ApplyResources(Me.Exitform, "Exitform")
        Me.Exitform.Name = "Exitform"
        '
        'tbOK
        '
        Me.tbOK.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tbOK.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tbOK, "tbOK")
        Me.tbOK.Name = "tbOK"
        Me.tbOK.Padding = New System.Windows.Forms.Padding(20, 0, 20, 0)
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Margin = New System.Windows.Forms.Padding(80, 0, 0, 0)
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'tsbUpadatePj
        '
        Me.tsbUpadatePj.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbUpadatePj.Image = My.Resources.Resources.UpdatePj
        resources.ApplyResources(Me.tsbUpadatePj, "tsbUpadatePj")
        Me.tsbUpadatePj.Name = "tsbUpadatePj"
        '
        'tsbHideRolledUp
        '
        Me.tsbHideRolledUp.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbHideRolledUp.CheckOnClick = True
        Me.tsbHideRolledUp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbHideRolledUp, "tsbHideRolledUp")
        Me.tsbHideRolledUp.Margin = New System.Windows.Forms.Padding(80, 1, 0, 2)
        Me.tsbHideRolledUp.Name = "tsbHideRolledUp"
        '
        'tsbLoadAll
        '
        Me.tsbLoadAll.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbLoadAll.Image = My.Resources.Resources.Checked
        resources.ApplyResources(Me.tsbLoadAll, "tsbLoadAll")
        Me.tsbLoadAll.Margin = New System.Windows.Forms.Padding(0, 1, 20, 2)
        Me.tsbLoadAll.Name = "tsbLoadAll"
        '
        'SmetaType
        '
        Me.SmetaType.CheckOnClick = True
        Me.SmetaType.Image = My.Resources.Resources.LoadINOUTmode
        resources.ApplyResources(Me.SmetaType, "SmetaType")
        Me.SmetaType.Margin = New System.Windows.Forms.Padding(40, 1, 0, 2)
        Me.SmetaType.Name = "SmetaType"
        '
        'tsbFavoriteRes
        '
        Me.tsbFavoriteRes.Image = My.Resources.Resources.FavRes
        resources.ApplyResources(Me.tsbFavoriteRes, "tsbFavoriteRes")
        Me.tsbFavoriteRes.Margin = New System.Windows.Forms.Padding(20, 1, 0, 2)
        Me.tsbFavoriteRes.Name = "tsbFavoriteRes"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lbEquipCostTotalValue, 8, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lbEquipCostTotal, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lbCostTotalValue, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lbCostTotal, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbUseAsDefaultSCon, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cbSubconValue, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lbSubcon, 2, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'lbEquipCostTotalValue
        '
        resources.ApplyResources(Me.lbEquipCostTotalValue, "lbEquipCostTotalValue")
        Me.lbEquipCostTotalValue.ForeColor = System.Drawing.Color.Maroon
        Me.lbEquipCostTotalValue.Name = "lbEquipCostTotalValue"
        '
        'lbEquipCostTotal
        '
        resources.ApplyResources(Me.lbEquipCostTotal, "lbEquipCostTotal")
        Me.lbEquipCostTotal.Name = "lbEquipCostTotal"
        '
        'lbCostTotalValue
        '
        resources.ApplyResources(Me.lbCostTotalValue, "lbCostTotalValue")
        Me.lbCostTotalValue.ForeColor = System.Drawing.Color.Maroon
        Me.lbCostTotalValue.Name = "lbCostTotalValue"
        '
        'lbCostTotal
        '
        resources.ApplyResources(Me.lbCostTotal, "lbCostTotal")
        Me.lbCostTotal.Name = "lbCostTotal"
        '
        'cbUseAsDefaultSCon
        '
        resources.ApplyResources(Me.cbUseAsDefaultSCon, "cbUseAsDefaultSCon")
        Me.cbUseAsDefaultSCon.Name = "cbUseAsDefaultSCon"
        Me.cbUseAsDefaultSCon.UseVisualStyleBackColor = True
        '
        'cbSubconValue
        '
        resources.ApplyResources(Me.cbSubconValue, "cbSubconValue")
        Me.cbSubconValue.FormattingEnabled = True
        Me.cbSubconValue.Name = "cbSubconValue"
        Me.cbSubconValue.Sorted = True
        '
        'lbSubcon
        '
        resources.ApplyResources(Me.lbSubcon, "lbSubcon")
        Me.lbSubcon.Name = "lbSubcon"
        '
        'lbHelpInfo
        '
        resources.ApplyResources(Me.lbHelpInfo, "lbHelpInfo")
        Me.lbHelpInfo.Name = "lbHelpInfo"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.UseWaitCursor = True
        '
        'SmetaRollUpManager
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MinimizeBox = False
        Me.Name = "SmetaRollUpManager"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.CtxMenuPjTasks.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
