<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_Grid_Procure
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_Grid_Procure))
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SGrid_Procure = New WinFrame.WinGrid.WinGrid()
        Me.TaskName = New WinFrame.WinGrid.GridColumn()
        Me.ResToProcure = New WinFrame.WinGrid.GridColumn()
        Me.Subcontractor = New WinFrame.WinGrid.GridColumn()
        Me.FValue = New WinFrame.WinGrid.GridColumn()
        Me.FValueReq = New WinFrame.WinGrid.GridColumn()
        Me.Measure = New WinFrame.WinGrid.GridColumn()
        Me.Duration = New WinFrame.WinGrid.GridColumn()
        Me.Start = New WinFrame.WinGrid.Specialized.GridDateTimeColumn()
        Me.Finish = New WinFrame.WinGrid.Specialized.GridDateTimeColumn()
        Me.ItemCostIN = New WinFrame.WinGrid.GridColumn()
        Me.CostIN = New WinFrame.WinGrid.GridColumn()
        Me.Progress = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.FactFValue = New WinFrame.WinGrid.GridColumn()
        Me.FactCostIN = New WinFrame.WinGrid.GridColumn()
        Me.ActsIN = New WinFrame.WinGrid.Specialized.GridButtonColumn()
        Me.ContractsIN = New WinFrame.WinGrid.GridColumn()
        Me.TaskID = New WinFrame.WinGrid.GridColumn()
        Me.AssgID = New WinFrame.WinGrid.GridColumn()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Button3_Print = New System.Windows.Forms.Button()
        Me.Button2_PageSetup = New System.Windows.Forms.Button()
        Me.Button2_Undo = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolTip1_Undo = New System.Windows.Forms.ToolTip(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AddNewProcurementTaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpperSelectedTSM = New System.Windows.Forms.ToolStripMenuItem()
        Me.LowerSelectedTSM = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI2_ChngResource = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI3_ChngSupplier = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelProvider_Procure = New System.Windows.Forms.HelpProvider()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.SGrid_Procure)
        Me.HelProvider_Procure.SetShowHelp(Me.SplitContainer1.Panel1, CType(resources.GetObject("SplitContainer1.Panel1.ShowHelp"), Boolean))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.HelProvider_Procure.SetShowHelp(Me.SplitContainer1.Panel2, CType(resources.GetObject("SplitContainer1.Panel2.ShowHelp"), Boolean))
        Me.HelProvider_Procure.SetShowHelp(Me.SplitContainer1, CType(resources.GetObject("SplitContainer1.ShowHelp"), Boolean))
        '
        'SGrid_Procure
        '
        Me.SGrid_Procure.AllowDrop = True
        Me.SGrid_Procure.AllowPaste = True
        Me.SGrid_Procure.AllowRowResize = True
        Me.SGrid_Procure.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.TaskName, Me.ResToProcure, Me.Subcontractor, Me.FValue, Me.FValueReq, Me.Measure, Me.Duration, Me.Start, Me.Finish, Me.ItemCostIN, Me.CostIN, Me.Progress, Me.FactFValue, Me.FactCostIN, Me.ActsIN, Me.ContractsIN, Me.TaskID, Me.AssgID})
        resources.ApplyResources(Me.SGrid_Procure, "SGrid_Procure")
        Me.SGrid_Procure.GridLines = CType((WinFrame.WinGrid.GridLinesDisplayType.Both Or WinFrame.WinGrid.GridLinesDisplayType.Columns), WinFrame.WinGrid.GridLinesDisplayType)
        Me.HelProvider_Procure.SetHelpKeyword(Me.SGrid_Procure, resources.GetString("SGrid_Procure.HelpKeyword"))
        Me.HelProvider_Procure.SetHelpNavigator(Me.SGrid_Procure, CType(resources.GetObject("SGrid_Procure.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.SGrid_Procure.Name = "SGrid_Procure"
        Me.SGrid_Procure.Renderer = CType(Office2007Renderer1, WinFrame.WinGrid.Rendering.ISandGridRenderer)
        Me.SGrid_Procure.RowEditMode = WinFrame.WinGrid.RowEditMode.CellEdit
        Me.SGrid_Procure.RowHighlightType = WinFrame.WinGrid.RowHighlightType.CurrentRow
        Me.SGrid_Procure.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Cell
        Me.HelProvider_Procure.SetShowHelp(Me.SGrid_Procure, CType(resources.GetObject("SGrid_Procure.ShowHelp"), Boolean))
        Me.SGrid_Procure.ShowRowHeaders = True
        Me.SGrid_Procure.SortColumn = Me.ResToProcure
        '
        'TaskName
        '
        Me.TaskName.DataPropertyName = "TaskName"
        resources.ApplyResources(Me.TaskName, "TaskName")
        Me.TaskName.Width = 353
        '
        'ResToProcure
        '
        Me.ResToProcure.AllowEditing = False
        Me.ResToProcure.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.ResToProcure.DataPropertyName = "ResToProcure"
        Me.ResToProcure.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ResToProcure, "ResToProcure")
        '
        'Subcontractor
        '
        Me.Subcontractor.AllowEditing = False
        Me.Subcontractor.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Subcontractor.DataPropertyName = "Subcontractor"
        Me.Subcontractor.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Local
        Me.Subcontractor.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Subcontractor, "Subcontractor")
        Me.Subcontractor.MinimumWidth = 100
        '
        'FValue
        '
        Me.FValue.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.FValue.DataPropertyName = "FValue"
        Me.FValue.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Local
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
        'Duration
        '
        Me.Duration.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.DataAndHeader
        Me.Duration.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Duration.DataPropertyName = "Duration"
        Me.Duration.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Duration, "Duration")
        Me.Duration.MinimumWidth = 40
        '
        'Start
        '
        Me.Start.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.DataAndHeader
        Me.Start.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.OnDoubleClick
        Me.Start.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Start.DataFormatString = "{0:d}"
        Me.Start.DataPropertyName = "Start"
        Me.Start.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.Start.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Start, "Start")
        Me.Start.MinimumWidth = 70
        '
        'Finish
        '
        Me.Finish.AllowEditing = False
        Me.Finish.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.DataAndHeader
        Me.Finish.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.OnDoubleClick
        Me.Finish.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Finish.DataFormatString = "{0:d}"
        Me.Finish.DataPropertyName = "Finish"
        Me.Finish.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.Finish.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Finish, "Finish")
        Me.Finish.MinimumWidth = 70
        '
        'ItemCostIN
        '
        Me.ItemCostIN.DataPropertyName = "ItemCostIN"
        Me.ItemCostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ItemCostIN, "ItemCostIN")
        Me.ItemCostIN.MinimumWidth = 80
        '
        'CostIN
        '
        Me.CostIN.AllowEditing = False
        Me.CostIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.DataAndHeader
        Me.CostIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.CostIN.DataPropertyName = "CostIN"
        Me.CostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.CostIN, "CostIN")
        Me.CostIN.MinimumWidth = 90
        '
        'Progress
        '
        Me.Progress.AllowEditing = False
        Me.Progress.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.DataAndHeader
        Me.Progress.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.OnDoubleClick
        Me.Progress.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Progress.DataFormatString = "{0:P0}"
        Me.Progress.DataPropertyName = "Progress"
        Me.Progress.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Local
        Me.Progress.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Progress, "Progress")
        Me.Progress.Width = 50
        '
        'FactFValue
        '
        Me.FactFValue.AllowEditing = False
        Me.FactFValue.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactFValue.DataPropertyName = "FactFValue"
        resources.ApplyResources(Me.FactFValue, "FactFValue")
        Me.FactFValue.MinimumWidth = 70
        Me.FactFValue.Width = 70
        '
        'FactCostIN
        '
        Me.FactCostIN.AllowEditing = False
        Me.FactCostIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FactCostIN.DataPropertyName = "FactCostIN"
        resources.ApplyResources(Me.FactCostIN, "FactCostIN")
        Me.FactCostIN.MinimumWidth = 90
        '
        'ActsIN
        '
        Me.ActsIN.AllowEditing = False
        Me.ActsIN.DataPropertyName = "ActsIN"
        Me.ActsIN.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Local
        Me.ActsIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ActsIN, "ActsIN")
        Me.ActsIN.Width = 90
        '
        'ContractsIN
        '
        Me.ContractsIN.AllowEditing = False
        Me.ContractsIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.DataAndHeader
        Me.ContractsIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.ContractsIN.DataPropertyName = "ContractsIN"
        Me.ContractsIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ContractsIN, "ContractsIN")
        Me.ContractsIN.MinimumWidth = 90
        Me.ContractsIN.Visible = False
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button3_Print)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2_PageSetup)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2_Undo)
        Me.HelProvider_Procure.SetHelpKeyword(Me.SplitContainer2.Panel1, resources.GetString("SplitContainer2.Panel1.HelpKeyword"))
        Me.HelProvider_Procure.SetHelpNavigator(Me.SplitContainer2.Panel1, CType(resources.GetObject("SplitContainer2.Panel1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelProvider_Procure.SetShowHelp(Me.SplitContainer2.Panel1, CType(resources.GetObject("SplitContainer2.Panel1.ShowHelp"), Boolean))
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1)
        Me.HelProvider_Procure.SetShowHelp(Me.SplitContainer2.Panel2, CType(resources.GetObject("SplitContainer2.Panel2.ShowHelp"), Boolean))
        Me.HelProvider_Procure.SetShowHelp(Me.SplitContainer2, CType(resources.GetObject("SplitContainer2.ShowHelp"), Boolean))
        '
        'Button3_Print
        '
        Me.Button3_Print.Image = My.Resources.DALREBEX_Resources.PrintButton
        resources.ApplyResources(Me.Button3_Print, "Button3_Print")
        Me.Button3_Print.Name = "Button3_Print"
        Me.HelProvider_Procure.SetShowHelp(Me.Button3_Print, CType(resources.GetObject("Button3_Print.ShowHelp"), Boolean))
        Me.ToolTip1_Undo.SetToolTip(Me.Button3_Print, resources.GetString("Button3_Print.ToolTip"))
        Me.Button3_Print.UseVisualStyleBackColor = True
        '
        'Button2_PageSetup
        '
        Me.Button2_PageSetup.Image = My.Resources.DALREBEX_Resources.PageSetupButton
        resources.ApplyResources(Me.Button2_PageSetup, "Button2_PageSetup")
        Me.Button2_PageSetup.Name = "Button2_PageSetup"
        Me.HelProvider_Procure.SetShowHelp(Me.Button2_PageSetup, CType(resources.GetObject("Button2_PageSetup.ShowHelp"), Boolean))
        Me.ToolTip1_Undo.SetToolTip(Me.Button2_PageSetup, resources.GetString("Button2_PageSetup.ToolTip"))
        Me.Button2_PageSetup.UseVisualStyleBackColor = True
        '
        'Button2_Undo
        '
        resources.ApplyResources(Me.Button2_Undo, "Button2_Undo")
        Me.Button2_Undo.Image = My.Resources.DALREBEX_Resources.UndoButton
        Me.Button2_Undo.Name = "Button2_Undo"
        Me.HelProvider_Procure.SetShowHelp(Me.Button2_Undo, CType(resources.GetObject("Button2_Undo.ShowHelp"), Boolean))
        Me.Button2_Undo.Tag = "Отменить последнее действие"
        Me.ToolTip1_Undo.SetToolTip(Me.Button2_Undo, resources.GetString("Button2_Undo.ToolTip"))
        Me.Button2_Undo.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.HelProvider_Procure.SetShowHelp(Me.Button1, CType(resources.GetObject("Button1.ShowHelp"), Boolean))
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddNewProcurementTaskToolStripMenuItem, Me.TSMI2_ChngResource, Me.TSMI3_ChngSupplier})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.HelProvider_Procure.SetShowHelp(Me.ContextMenuStrip1, CType(resources.GetObject("ContextMenuStrip1.ShowHelp"), Boolean))
        Me.ContextMenuStrip1.ShowImageMargin = False
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'AddNewProcurementTaskToolStripMenuItem
        '
        Me.AddNewProcurementTaskToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpperSelectedTSM, Me.LowerSelectedTSM})
        Me.AddNewProcurementTaskToolStripMenuItem.Name = "AddNewProcurementTaskToolStripMenuItem"
        resources.ApplyResources(Me.AddNewProcurementTaskToolStripMenuItem, "AddNewProcurementTaskToolStripMenuItem")
        '
        'UpperSelectedTSM
        '
        Me.UpperSelectedTSM.Image = My.Resources.Resources.LeftTopArrow
        Me.UpperSelectedTSM.Name = "UpperSelectedTSM"
        resources.ApplyResources(Me.UpperSelectedTSM, "UpperSelectedTSM")
        '
        'LowerSelectedTSM
        '
        Me.LowerSelectedTSM.Image = My.Resources.Resources.LeftBotArrow
        Me.LowerSelectedTSM.Name = "LowerSelectedTSM"
        resources.ApplyResources(Me.LowerSelectedTSM, "LowerSelectedTSM")
        '
        'TSMI2_ChngResource
        '
        Me.TSMI2_ChngResource.Name = "TSMI2_ChngResource"
        resources.ApplyResources(Me.TSMI2_ChngResource, "TSMI2_ChngResource")
        '
        'TSMI3_ChngSupplier
        '
        Me.TSMI3_ChngSupplier.Name = "TSMI3_ChngSupplier"
        resources.ApplyResources(Me.TSMI3_ChngSupplier, "TSMI3_ChngSupplier")
        '
        'DALREBEX_Grid_Procure
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ContextMenuStrip = Me.ContextMenuStrip1
        Me.Controls.Add(Me.SplitContainer1)
        Me.HelpButton = True
        Me.HelProvider_Procure.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.HelProvider_Procure.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DALREBEX_Grid_Procure"
        Me.HelProvider_Procure.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Private TaskName As WinFrame.WinGrid.GridColumn
    Private Progress As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Private Subcontractor As WinFrame.WinGrid.GridColumn
    Private FValue As WinFrame.WinGrid.GridColumn
    Private Measure As WinFrame.WinGrid.GridColumn
    Private Duration As WinFrame.WinGrid.GridColumn
    Private Start As WinFrame.WinGrid.Specialized.GridDateTimeColumn
    Private Finish As WinFrame.WinGrid.Specialized.GridDateTimeColumn
    Private ItemCostIN As WinFrame.WinGrid.GridColumn
    Private CostIN As WinFrame.WinGrid.GridColumn
    Private WithEvents ActsIN As WinFrame.WinGrid.Specialized.GridButtonColumn
    Private ContractsIN As WinFrame.WinGrid.GridColumn
    Private TaskID As WinFrame.WinGrid.GridColumn
    Private AssgID As WinFrame.WinGrid.GridColumn
    Friend WithEvents SGrid_Procure As WinFrame.WinGrid.WinGrid
    Private WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Button2_Undo As System.Windows.Forms.Button
    Friend WithEvents ToolTip1_Undo As System.Windows.Forms.ToolTip
    Friend WithEvents FactCostIN As WinFrame.WinGrid.GridColumn
    Friend WithEvents ResToProcure As WinFrame.WinGrid.GridColumn
    Friend WithEvents FactFValue As WinFrame.WinGrid.GridColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FValueReq As WinFrame.WinGrid.GridColumn
    Friend WithEvents Button3_Print As System.Windows.Forms.Button
    Friend WithEvents Button2_PageSetup As System.Windows.Forms.Button
    Friend WithEvents TSMI2_ChngResource As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TSMI3_ChngSupplier As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelProvider_Procure As System.Windows.Forms.HelpProvider
    Friend WithEvents AddNewProcurementTaskToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpperSelectedTSM As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LowerSelectedTSM As System.Windows.Forms.ToolStripMenuItem
End Class
