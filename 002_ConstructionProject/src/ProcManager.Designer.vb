<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ProcManager
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProcManager))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1_Proc = New System.Windows.Forms.DataGridView()
        Me.IsAdded = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ProcResource = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcFV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcMeasure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcItemCostIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcCostIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcSupplier = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcTotalFV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcFinish = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProcTaskID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SGrid_ProcChoice = New WinFrame.WinGrid.WinGrid()
        Me.Checked = New WinFrame.WinGrid.Specialized.GridCheckBoxColumn()
        Me.ResToProcure = New WinFrame.WinGrid.GridColumn()
        Me.TaskName = New WinFrame.WinGrid.GridColumn()
        Me.Subcontractor = New WinFrame.WinGrid.GridColumn()
        Me.FValue = New WinFrame.WinGrid.GridColumn()
        Me.FValueReq = New WinFrame.WinGrid.GridColumn()
        Me.Measure = New WinFrame.WinGrid.GridColumn()
        Me.ItemCostIN = New WinFrame.WinGrid.GridColumn()
        Me.Duration = New WinFrame.WinGrid.GridColumn()
        Me.Start = New WinFrame.WinGrid.Specialized.GridDateTimeColumn()
        Me.Finish = New WinFrame.WinGrid.Specialized.GridDateTimeColumn()
        Me.ContractsIN = New WinFrame.WinGrid.GridColumn()
        Me.CostIN = New WinFrame.WinGrid.GridColumn()
        Me.Progress = New WinFrame.WinGrid.Specialized.GridProgressBarColumn()
        Me.FactFValue = New WinFrame.WinGrid.GridColumn()
        Me.FactCostIN = New WinFrame.WinGrid.GridColumn()
        Me.TaskID = New WinFrame.WinGrid.GridColumn()
        Me.AssgID = New WinFrame.WinGrid.GridColumn()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label1_Search = New System.Windows.Forms.Label()
        Me.TextBox1_Search = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1_Change = New System.Windows.Forms.Button()
        Me.Label3_TaskID = New System.Windows.Forms.Label()
        Me.Label1_TotalCost = New System.Windows.Forms.Label()
        Me.Button4_OK = New System.Windows.Forms.Button()
        Me.Button5_Cancel = New System.Windows.Forms.Button()
        Me.HelpProvider_SMR_PROC = New System.Windows.Forms.HelpProvider()
        Me.CMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddNewProcurementTaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpperSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowerSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSM2_ChooseResource = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI2_ChngSupplier = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.DataGridView1_Proc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.CMenuStrip1.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SplitContainer1.Panel1, CType(resources.GetObject("SplitContainer1.Panel1.ShowHelp"), Boolean))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SplitContainer1.Panel2, CType(resources.GetObject("SplitContainer1.Panel2.ShowHelp"), Boolean))
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SplitContainer1, CType(resources.GetObject("SplitContainer1.ShowHelp"), Boolean))
        '
        'SplitContainer3
        '
        resources.ApplyResources(Me.SplitContainer3, "SplitContainer3")
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.DataGridView1_Proc)
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SplitContainer3.Panel1, CType(resources.GetObject("SplitContainer3.Panel1.ShowHelp"), Boolean))
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SGrid_ProcChoice)
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SplitContainer3.Panel2, CType(resources.GetObject("SplitContainer3.Panel2.ShowHelp"), Boolean))
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SplitContainer3, CType(resources.GetObject("SplitContainer3.ShowHelp"), Boolean))
        '
        'DataGridView1_Proc
        '
        Me.DataGridView1_Proc.AllowUserToAddRows = False
        Me.DataGridView1_Proc.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCellsExceptHeader
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_Proc.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1_Proc.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1_Proc.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IsAdded, Me.ProcResource, Me.ProcFV, Me.ProcMeasure, Me.ProcItemCostIN, Me.ProcCostIN, Me.ProcSupplier, Me.ProcTotalFV, Me.ProcFinish, Me.ProcTaskID})
        resources.ApplyResources(Me.DataGridView1_Proc, "DataGridView1_Proc")
        Me.DataGridView1_Proc.Name = "DataGridView1_Proc"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_Proc.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.DataGridView1_Proc, CType(resources.GetObject("DataGridView1_Proc.ShowHelp"), Boolean))
        '
        'IsAdded
        '
        Me.IsAdded.DataPropertyName = "IsAdded"
        resources.ApplyResources(Me.IsAdded, "IsAdded")
        Me.IsAdded.Name = "IsAdded"
        Me.IsAdded.ReadOnly = True
        '
        'ProcResource
        '
        Me.ProcResource.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ProcResource.DataPropertyName = "ProcResource"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.ProcResource.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.ProcResource, "ProcResource")
        Me.ProcResource.Name = "ProcResource"
        Me.ProcResource.ReadOnly = True
        '
        'ProcFV
        '
        Me.ProcFV.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ProcFV.DataPropertyName = "ProcFV"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.ControlLightLight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.ForestGreen
        DataGridViewCellStyle4.Format = "N3"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.ProcFV.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.ProcFV, "ProcFV")
        Me.ProcFV.Name = "ProcFV"
        '
        'ProcMeasure
        '
        Me.ProcMeasure.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ProcMeasure.DataPropertyName = "ProcMeasure"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ProcMeasure.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.ProcMeasure, "ProcMeasure")
        Me.ProcMeasure.Name = "ProcMeasure"
        Me.ProcMeasure.ReadOnly = True
        Me.ProcMeasure.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'ProcItemCostIN
        '
        Me.ProcItemCostIN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ProcItemCostIN.DataPropertyName = "ProcItemCostIN"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.ProcItemCostIN.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.ProcItemCostIN, "ProcItemCostIN")
        Me.ProcItemCostIN.Name = "ProcItemCostIN"
        Me.ProcItemCostIN.ReadOnly = True
        '
        'ProcCostIN
        '
        Me.ProcCostIN.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ProcCostIN.DataPropertyName = "ProcCostIN"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.ProcCostIN.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.ProcCostIN, "ProcCostIN")
        Me.ProcCostIN.Name = "ProcCostIN"
        Me.ProcCostIN.ReadOnly = True
        '
        'ProcSupplier
        '
        Me.ProcSupplier.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.ProcSupplier.DataPropertyName = "ProcSupplier"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.ProcSupplier.DefaultCellStyle = DataGridViewCellStyle8
        resources.ApplyResources(Me.ProcSupplier, "ProcSupplier")
        Me.ProcSupplier.Name = "ProcSupplier"
        Me.ProcSupplier.ReadOnly = True
        '
        'ProcTotalFV
        '
        Me.ProcTotalFV.DataPropertyName = "ProcTotalFV"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Format = "N2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.ProcTotalFV.DefaultCellStyle = DataGridViewCellStyle9
        resources.ApplyResources(Me.ProcTotalFV, "ProcTotalFV")
        Me.ProcTotalFV.Name = "ProcTotalFV"
        Me.ProcTotalFV.ReadOnly = True
        '
        'ProcFinish
        '
        Me.ProcFinish.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle10.Format = "d"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.ProcFinish.DefaultCellStyle = DataGridViewCellStyle10
        resources.ApplyResources(Me.ProcFinish, "ProcFinish")
        Me.ProcFinish.Name = "ProcFinish"
        Me.ProcFinish.ReadOnly = True
        '
        'ProcTaskID
        '
        Me.ProcTaskID.DataPropertyName = "ProcTaskID"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.ProcTaskID.DefaultCellStyle = DataGridViewCellStyle11
        resources.ApplyResources(Me.ProcTaskID, "ProcTaskID")
        Me.ProcTaskID.Name = "ProcTaskID"
        Me.ProcTaskID.ReadOnly = True
        '
        'SGrid_ProcChoice
        '
        Me.SGrid_ProcChoice.AllowRowResize = True
        Me.SGrid_ProcChoice.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.Checked, Me.ResToProcure, Me.TaskName, Me.Subcontractor, Me.FValue, Me.FValueReq, Me.Measure, Me.ItemCostIN, Me.Duration, Me.Start, Me.Finish, Me.ContractsIN, Me.CostIN, Me.Progress, Me.FactFValue, Me.FactCostIN, Me.TaskID, Me.AssgID})
        resources.ApplyResources(Me.SGrid_ProcChoice, "SGrid_ProcChoice")
        Me.SGrid_ProcChoice.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
        Me.SGrid_ProcChoice.Name = "SGrid_ProcChoice"
        Me.SGrid_ProcChoice.PrimaryColumn = Me.TaskName
        Me.SGrid_ProcChoice.Renderer = Office2007Renderer1
        Me.SGrid_ProcChoice.RowEditMode = WinFrame.WinGrid.RowEditMode.Inline
        Me.SGrid_ProcChoice.RowHighlightType = WinFrame.WinGrid.RowHighlightType.Rectangle
        Me.SGrid_ProcChoice.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Row
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SGrid_ProcChoice, CType(resources.GetObject("SGrid_ProcChoice.ShowHelp"), Boolean))
        Me.SGrid_ProcChoice.ShowTreeButtons = True
        '
        'Checked
        '
        Me.Checked.AllowEditing = False
        Me.Checked.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllRows
        Me.Checked.AutoSizeIncludeHeader = True
        Me.Checked.DataPropertyName = "Checked"
        Me.Checked.EditorType = GetType(WinFrame.WinGrid.GridComboBoxEditor)
        resources.ApplyResources(Me.Checked, "Checked")
        Me.Checked.UseCellFont = False
        Me.Checked.Width = 20
        '
        'ResToProcure
        '
        Me.ResToProcure.AllowEditing = False
        Me.ResToProcure.DataPropertyName = "ResToProcure"
        Me.ResToProcure.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ResToProcure, "ResToProcure")
        '
        'TaskName
        '
        Me.TaskName.DataPropertyName = "TaskName"
        resources.ApplyResources(Me.TaskName, "TaskName")
        Me.TaskName.Width = 250
        '
        'Subcontractor
        '
        Me.Subcontractor.AllowEditing = False
        Me.Subcontractor.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Subcontractor.DataPropertyName = "Subcontractor"
        Me.Subcontractor.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Subcontractor.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Subcontractor, "Subcontractor")
        Me.Subcontractor.MinimumWidth = 100
        '
        'FValue
        '
        Me.FValue.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.FValue.DataPropertyName = "FValue"
        Me.FValue.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.FValue.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FValue, "FValue")
        Me.FValue.MinimumWidth = 60
        Me.FValue.Width = 60
        '
        'FValueReq
        '
        Me.FValueReq.AllowEditing = False
        Me.FValueReq.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.FValueReq.DataPropertyName = "FValueReq"
        resources.ApplyResources(Me.FValueReq, "FValueReq")
        Me.FValueReq.MinimumWidth = 60
        Me.FValueReq.Width = 60
        '
        'Measure
        '
        Me.Measure.AllowEditing = False
        Me.Measure.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Measure.DataPropertyName = "Measure"
        Me.Measure.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Measure, "Measure")
        Me.Measure.MinimumWidth = 40
        Me.Measure.Width = 40
        '
        'ItemCostIN
        '
        Me.ItemCostIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllRows
        Me.ItemCostIN.DataPropertyName = "ItemCostIN"
        Me.ItemCostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ItemCostIN, "ItemCostIN")
        Me.ItemCostIN.MinimumWidth = 80
        '
        'Duration
        '
        Me.Duration.AllowEditing = False
        Me.Duration.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllRows
        Me.Duration.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Duration.DataPropertyName = "Duration"
        Me.Duration.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Duration, "Duration")
        Me.Duration.MinimumWidth = 40
        Me.Duration.Visible = False
        '
        'Start
        '
        Me.Start.AllowEditing = False
        Me.Start.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllRows
        Me.Start.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.OnInitialClick
        Me.Start.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Start.DataFormatString = "{0:d}"
        Me.Start.DataPropertyName = "Start"
        Me.Start.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.Start.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Start, "Start")
        Me.Start.MinimumWidth = 70
        Me.Start.Visible = False
        '
        'Finish
        '
        Me.Finish.AllowEditing = False
        Me.Finish.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllRows
        Me.Finish.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.OnInitialClick
        Me.Finish.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Finish.DataFormatString = "{0:d}"
        Me.Finish.DataPropertyName = "Finish"
        Me.Finish.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.Finish.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Finish, "Finish")
        Me.Finish.MinimumWidth = 70
        '
        'ContractsIN
        '
        Me.ContractsIN.AllowEditing = False
        Me.ContractsIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllRows
        Me.ContractsIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.ContractsIN.DataPropertyName = "ContractsIN"
        Me.ContractsIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ContractsIN, "ContractsIN")
        Me.ContractsIN.MinimumWidth = 90
        '
        'CostIN
        '
        Me.CostIN.AllowEditing = False
        Me.CostIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllRows
        Me.CostIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.CostIN.DataPropertyName = "CostIN"
        Me.CostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.CostIN, "CostIN")
        Me.CostIN.MinimumWidth = 90
        Me.CostIN.Visible = False
        '
        'Progress
        '
        Me.Progress.AllowEditing = False
        Me.Progress.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.OnInitialClick
        Me.Progress.DataPropertyName = "Progress"
        Me.Progress.ForeColor = System.Drawing.Color.DarkGray
        Me.Progress.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.Progress.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Progress, "Progress")
        Me.Progress.Visible = False
        Me.Progress.Width = 50
        '
        'FactFValue
        '
        Me.FactFValue.AllowEditing = False
        Me.FactFValue.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactFValue.DataPropertyName = "FactFValue"
        resources.ApplyResources(Me.FactFValue, "FactFValue")
        Me.FactFValue.MinimumWidth = 70
        Me.FactFValue.Visible = False
        Me.FactFValue.Width = 70
        '
        'FactCostIN
        '
        Me.FactCostIN.AllowEditing = False
        Me.FactCostIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactCostIN.DataPropertyName = "FactCostIN"
        resources.ApplyResources(Me.FactCostIN, "FactCostIN")
        Me.FactCostIN.MinimumWidth = 90
        Me.FactCostIN.Visible = False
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
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1_Search)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox1_Search)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button1_Change)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3_TaskID)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1_TotalCost)
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SplitContainer2.Panel1, CType(resources.GetObject("SplitContainer2.Panel1.ShowHelp"), Boolean))
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button4_OK)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button5_Cancel)
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SplitContainer2.Panel2, CType(resources.GetObject("SplitContainer2.Panel2.ShowHelp"), Boolean))
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.SplitContainer2, CType(resources.GetObject("SplitContainer2.ShowHelp"), Boolean))
        '
        'Label1_Search
        '
        resources.ApplyResources(Me.Label1_Search, "Label1_Search")
        Me.Label1_Search.Name = "Label1_Search"
        '
        'TextBox1_Search
        '
        resources.ApplyResources(Me.TextBox1_Search, "TextBox1_Search")
        Me.TextBox1_Search.Name = "TextBox1_Search"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        '
        'Button1_Change
        '
        Me.HelpProvider_SMR_PROC.SetHelpKeyword(Me.Button1_Change, resources.GetString("Button1_Change.HelpKeyword"))
        Me.HelpProvider_SMR_PROC.SetHelpNavigator(Me.Button1_Change, CType(resources.GetObject("Button1_Change.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        resources.ApplyResources(Me.Button1_Change, "Button1_Change")
        Me.Button1_Change.Name = "Button1_Change"
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.Button1_Change, CType(resources.GetObject("Button1_Change.ShowHelp"), Boolean))
        Me.Button1_Change.UseVisualStyleBackColor = True
        '
        'Label3_TaskID
        '
        resources.ApplyResources(Me.Label3_TaskID, "Label3_TaskID")
        Me.Label3_TaskID.Name = "Label3_TaskID"
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.Label3_TaskID, CType(resources.GetObject("Label3_TaskID.ShowHelp"), Boolean))
        '
        'Label1_TotalCost
        '
        resources.ApplyResources(Me.Label1_TotalCost, "Label1_TotalCost")
        Me.Label1_TotalCost.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1_TotalCost.Name = "Label1_TotalCost"
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.Label1_TotalCost, CType(resources.GetObject("Label1_TotalCost.ShowHelp"), Boolean))
        '
        'Button4_OK
        '
        resources.ApplyResources(Me.Button4_OK, "Button4_OK")
        Me.Button4_OK.Name = "Button4_OK"
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.Button4_OK, CType(resources.GetObject("Button4_OK.ShowHelp"), Boolean))
        Me.Button4_OK.UseVisualStyleBackColor = True
        '
        'Button5_Cancel
        '
        resources.ApplyResources(Me.Button5_Cancel, "Button5_Cancel")
        Me.Button5_Cancel.Name = "Button5_Cancel"
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me.Button5_Cancel, CType(resources.GetObject("Button5_Cancel.ShowHelp"), Boolean))
        Me.Button5_Cancel.UseVisualStyleBackColor = True
        '
        'CMenuStrip1
        '
        Me.CMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewProcurementTaskToolStripMenuItem, Me.TSM2_ChooseResource, Me.TSMI2_ChngSupplier})
        Me.CMenuStrip1.Name = "ContextMenuStrip1"
        Me.CMenuStrip1.ShowImageMargin = False
        resources.ApplyResources(Me.CMenuStrip1, "CMenuStrip1")
        '
        'AddNewProcurementTaskToolStripMenuItem
        '
        Me.AddNewProcurementTaskToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpperSelectedToolStripMenuItem, Me.LowerSelectedToolStripMenuItem})
        Me.AddNewProcurementTaskToolStripMenuItem.Name = "AddNewProcurementTaskToolStripMenuItem"
        resources.ApplyResources(Me.AddNewProcurementTaskToolStripMenuItem, "AddNewProcurementTaskToolStripMenuItem")
        '
        'UpperSelectedToolStripMenuItem
        '
        Me.UpperSelectedToolStripMenuItem.Image = My.Resources.DALREBEX_Resources.LeftTopArrow
        Me.UpperSelectedToolStripMenuItem.Name = "UpperSelectedToolStripMenuItem"
        resources.ApplyResources(Me.UpperSelectedToolStripMenuItem, "UpperSelectedToolStripMenuItem")
        '
        'LowerSelectedToolStripMenuItem
        '
        Me.LowerSelectedToolStripMenuItem.Image = My.Resources.DALREBEX_Resources.LeftBotArrow
        Me.LowerSelectedToolStripMenuItem.Name = "LowerSelectedToolStripMenuItem"
        resources.ApplyResources(Me.LowerSelectedToolStripMenuItem, "LowerSelectedToolStripMenuItem")
        '
        'TSM2_ChooseResource
        '
        Me.TSM2_ChooseResource.Name = "TSM2_ChooseResource"
        resources.ApplyResources(Me.TSM2_ChooseResource, "TSM2_ChooseResource")
        '
        'TSMI2_ChngSupplier
        '
        Me.TSMI2_ChngSupplier.Name = "TSMI2_ChngSupplier"
        resources.ApplyResources(Me.TSMI2_ChngSupplier, "TSMI2_ChngSupplier")
        '
        'ProcManager
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ContextMenuStrip = Me.CMenuStrip1
        Me.Controls.Add(Me.SplitContainer1)
        Me.HelpButton = True
        Me.HelpProvider_SMR_PROC.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.HelpProvider_SMR_PROC.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProcManager"
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.DataGridView1_Proc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.CMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button5_Cancel As Button
    Friend WithEvents Label1_TotalCost As Label
    Friend WithEvents Label3_TaskID As Label
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1_Change As Button
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents DataGridView1_Proc As DataGridView
    Friend WithEvents SGrid_ProcChoice As WinFrame.WinGrid.WinGrid
    Private WithEvents TaskName As WinFrame.WinGrid.GridColumn
    Friend WithEvents ResToProcure As WinFrame.WinGrid.GridColumn
    Private WithEvents Subcontractor As WinFrame.WinGrid.GridColumn
    Private WithEvents FValue As WinFrame.WinGrid.GridColumn
    Friend WithEvents FValueReq As WinFrame.WinGrid.GridColumn
    Private WithEvents Measure As WinFrame.WinGrid.GridColumn
    Private WithEvents Duration As WinFrame.WinGrid.GridColumn
    Private WithEvents Start As WinFrame.WinGrid.Specialized.GridDateTimeColumn
    Private WithEvents Finish As WinFrame.WinGrid.Specialized.GridDateTimeColumn
    Private WithEvents ItemCostIN As WinFrame.WinGrid.GridColumn
    Private WithEvents CostIN As WinFrame.WinGrid.GridColumn
    Private WithEvents Progress As WinFrame.WinGrid.Specialized.GridProgressBarColumn
    Friend WithEvents FactFValue As WinFrame.WinGrid.GridColumn
    Friend WithEvents FactCostIN As WinFrame.WinGrid.GridColumn
    Private WithEvents ContractsIN As WinFrame.WinGrid.GridColumn
    Private WithEvents TaskID As WinFrame.WinGrid.GridColumn
    Private WithEvents AssgID As WinFrame.WinGrid.GridColumn
    Friend WithEvents Checked As WinFrame.WinGrid.Specialized.GridCheckBoxColumn
    Friend WithEvents Button4_OK As Button
    Friend WithEvents HelpProvider_SMR_PROC As HelpProvider
    Friend WithEvents IsAdded As DataGridViewCheckBoxColumn
    Friend WithEvents ProcResource As DataGridViewTextBoxColumn
    Friend WithEvents ProcFV As DataGridViewTextBoxColumn
    Friend WithEvents ProcMeasure As DataGridViewTextBoxColumn
    Friend WithEvents ProcItemCostIN As DataGridViewTextBoxColumn
    Friend WithEvents ProcCostIN As DataGridViewTextBoxColumn
    Friend WithEvents ProcSupplier As DataGridViewTextBoxColumn
    Friend WithEvents ProcTotalFV As DataGridViewTextBoxColumn
    Friend WithEvents ProcFinish As DataGridViewTextBoxColumn
    Friend WithEvents ProcTaskID As DataGridViewTextBoxColumn
    Friend WithEvents CMenuStrip1 As ContextMenuStrip
    Friend WithEvents AddNewProcurementTaskToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents UpperSelectedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents LowerSelectedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label1_Search As Label
    Friend WithEvents TextBox1_Search As TextBox
    Friend WithEvents TSM2_ChooseResource As ToolStripMenuItem
    Friend WithEvents TSMI2_ChngSupplier As ToolStripMenuItem
End Class
