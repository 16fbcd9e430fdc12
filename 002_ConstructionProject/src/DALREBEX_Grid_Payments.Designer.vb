<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_Grid_Payments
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_Grid_Payments))
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SGrid_Payments = New WinFrame.WinGrid.WinGrid()
        Me.TaskName = New WinFrame.WinGrid.GridColumn()
        Me.Subcontractor = New WinFrame.WinGrid.GridColumn()
        Me.Constraint = New WinFrame.WinGrid.Specialized.GridConditionalImageColumn()
        Me.Start = New WinFrame.WinGrid.Specialized.GridDateTimeColumn()
        Me.Progress = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.IsFromSummaryIN = New WinFrame.WinGrid.Specialized.GridCheckBoxColumn()
        Me.PercentIN = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.Estimated = New WinFrame.WinGrid.Specialized.GridCheckBoxColumn()
        Me.PaidIN = New WinFrame.WinGrid.GridColumn()
        Me.PaidOUT = New WinFrame.WinGrid.GridColumn()
        Me.TaskID = New WinFrame.WinGrid.GridColumn()
        Me.AssgID = New WinFrame.WinGrid.GridColumn()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSM1_AddTaskLink = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI2_ChngSupplier = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI3_CreateGOP = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddNewPAYtaskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeforeSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AfterSelectedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddSummaryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.GroupBox1_Subcon = New System.Windows.Forms.GroupBox()
        Me.Label2_CostIN = New System.Windows.Forms.Label()
        Me.Label6_CostINSumValue = New System.Windows.Forms.Label()
        Me.Label4_ActsINValue = New System.Windows.Forms.Label()
        Me.Label1_Payments = New System.Windows.Forms.Label()
        Me.Label5_CostINSum = New System.Windows.Forms.Label()
        Me.Label4_ActsIN = New System.Windows.Forms.Label()
        Me.Label3_ActualIN = New System.Windows.Forms.Label()
        Me.Label2_CostINValue = New System.Windows.Forms.Label()
        Me.Label1_PaymentsValue = New System.Windows.Forms.Label()
        Me.Label3_FactINValue = New System.Windows.Forms.Label()
        Me.Button3_Print = New System.Windows.Forms.Button()
        Me.Button2_PageSetup = New System.Windows.Forms.Button()
        Me.Button2_Undo = New System.Windows.Forms.Button()
        Me.Button1_Close = New System.Windows.Forms.Button()
        Me.HelpProvider_Payments = New System.Windows.Forms.HelpProvider()
        Me.EventLog1 = New System.Diagnostics.EventLog()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.GroupBox1_Subcon.SuspendLayout()
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.SGrid_Payments)
        Me.HelpProvider_Payments.SetShowHelp(Me.SplitContainer1.Panel1, CType(resources.GetObject("SplitContainer1.Panel1.ShowHelp"), Boolean))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.HelpProvider_Payments.SetShowHelp(Me.SplitContainer1.Panel2, CType(resources.GetObject("SplitContainer1.Panel2.ShowHelp"), Boolean))
        Me.HelpProvider_Payments.SetShowHelp(Me.SplitContainer1, CType(resources.GetObject("SplitContainer1.ShowHelp"), Boolean))
        '
        'SGrid_Payments
        '
        Me.SGrid_Payments.AllowRowResize = True
        Me.SGrid_Payments.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.TaskName, Me.Subcontractor, Me.Constraint, Me.Start, Me.Progress, Me.IsFromSummaryIN, Me.PercentIN, Me.Estimated, Me.PaidIN, Me.PaidOUT, Me.TaskID, Me.AssgID})
        Me.SGrid_Payments.ContextMenuStrip = Me.ContextMenuStrip1
        resources.ApplyResources(Me.SGrid_Payments, "SGrid_Payments")
        Me.SGrid_Payments.GridLines = WinFrame.WinGrid.GridLinesDisplayType.All
        Me.HelpProvider_Payments.SetHelpKeyword(Me.SGrid_Payments, resources.GetString("SGrid_Payments.HelpKeyword"))
        Me.HelpProvider_Payments.SetHelpNavigator(Me.SGrid_Payments, CType(resources.GetObject("SGrid_Payments.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.SGrid_Payments.MouseEditMode = WinFrame.WinGrid.MouseEditMode.OneClick
        Me.SGrid_Payments.Name = "SGrid_Payments"
        Me.SGrid_Payments.Renderer = Office2007Renderer1
        Me.SGrid_Payments.RowEditMode = WinFrame.WinGrid.RowEditMode.EditOnKeystrokeOrF2
        Me.SGrid_Payments.RowHighlightType = WinFrame.WinGrid.RowHighlightType.Cell
        Me.SGrid_Payments.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Cell
        Me.HelpProvider_Payments.SetShowHelp(Me.SGrid_Payments, CType(resources.GetObject("SGrid_Payments.ShowHelp"), Boolean))
        Me.SGrid_Payments.ShowRowHeaders = True
        '
        'TaskName
        '
        Me.TaskName.DataPropertyName = "TaskName"
        resources.ApplyResources(Me.TaskName, "TaskName")
        Me.TaskName.Width = 373
        '
        'Subcontractor
        '
        Me.Subcontractor.AllowEditing = False
        Me.Subcontractor.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Header
        Me.Subcontractor.DataPropertyName = "Subcontractor"
        Me.Subcontractor.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        resources.ApplyResources(Me.Subcontractor, "Subcontractor")
        Me.Subcontractor.MinimumWidth = 100
        Me.Subcontractor.Width = 150
        '
        'Constraint
        '
        Me.Constraint.AllowEditing = False
        Me.Constraint.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Header
        Me.Constraint.DataPropertyName = "Constraint"
        resources.ApplyResources(Me.Constraint, "Constraint")
        Me.Constraint.MinimumWidth = 10
        Me.Constraint.TrueImage = My.Resources.DALREBEX_Resources.DateConstraint
        Me.Constraint.Width = 30
        '
        'Start
        '
        Me.Start.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Header
        Me.Start.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.Values
        Me.Start.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.Start.DataFormatString = "{0:d}"
        Me.Start.DataPropertyName = "Start"
        Me.Start.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.Start.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Start, "Start")
        Me.Start.MinimumWidth = 70
        '
        'Progress
        '
        Me.Progress.AllowEditing = False
        Me.Progress.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.Values
        Me.Progress.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.Progress.DataFormatString = "{0:P0}"
        Me.Progress.DataPropertyName = "Progress"
        Me.Progress.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Progress, "Progress")
        Me.Progress.Width = 50
        '
        'IsFromSummaryIN
        '
        Me.IsFromSummaryIN.DataPropertyName = "IsFromSummaryIN"
        Me.IsFromSummaryIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.IsFromSummaryIN, "IsFromSummaryIN")
        Me.IsFromSummaryIN.Width = 57
        '
        'PercentIN
        '
        Me.PercentIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.PercentIN.DataFormatString = "{0:P2}"
        Me.PercentIN.DataPropertyName = "PercentIN"
        Me.PercentIN.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.PercentIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.PercentIN, "PercentIN")
        Me.PercentIN.Width = 50
        '
        'Estimated
        '
        Me.Estimated.DataPropertyName = "Estimated"
        Me.Estimated.EditorType = GetType(WinFrame.WinGrid.GridComboBoxEditor)
        Me.Estimated.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Estimated, "Estimated")
        Me.Estimated.Width = 29
        '
        'PaidIN
        '
        Me.PaidIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Header
        Me.PaidIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.PaidIN.DataPropertyName = "PaidIN"
        Me.PaidIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.PaidIN, "PaidIN")
        Me.PaidIN.MinimumWidth = 90
        Me.PaidIN.Width = 150
        '
        'PaidOUT
        '
        Me.PaidOUT.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Header
        Me.PaidOUT.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.PaidOUT.DataPropertyName = "PaidOUT"
        Me.PaidOUT.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.PaidOUT, "PaidOUT")
        Me.PaidOUT.MinimumWidth = 90
        Me.PaidOUT.Width = 150
        '
        'TaskID
        '
        Me.TaskID.AllowEditing = False
        Me.TaskID.AutoSortType = WinFrame.WinGrid.ColumnAutoSortType.Values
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
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSM1_AddTaskLink, Me.TSMI2_ChngSupplier, Me.TSMI3_CreateGOP, Me.AddNewPAYtaskToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuGrid"
        Me.HelpProvider_Payments.SetShowHelp(Me.ContextMenuStrip1, CType(resources.GetObject("ContextMenuStrip1.ShowHelp"), Boolean))
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'TSM1_AddTaskLink
        '
        Me.TSM1_AddTaskLink.Image = My.Resources.DALREBEX_Resources.LinkTask
        Me.TSM1_AddTaskLink.Name = "TSM1_AddTaskLink"
        resources.ApplyResources(Me.TSM1_AddTaskLink, "TSM1_AddTaskLink")
        '
        'TSMI2_ChngSupplier
        '
        Me.TSMI2_ChngSupplier.Name = "TSMI2_ChngSupplier"
        resources.ApplyResources(Me.TSMI2_ChngSupplier, "TSMI2_ChngSupplier")
        '
        'TSMI3_CreateGOP
        '
        Me.TSMI3_CreateGOP.Image = My.Resources.Resources.node_select_child
        Me.TSMI3_CreateGOP.Name = "TSMI3_CreateGOP"
        resources.ApplyResources(Me.TSMI3_CreateGOP, "TSMI3_CreateGOP")
        '
        'AddNewPAYtaskToolStripMenuItem
        '
        Me.AddNewPAYtaskToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BeforeSelectedToolStripMenuItem, Me.AfterSelectedToolStripMenuItem, Me.AddSummaryToolStripMenuItem})
        Me.AddNewPAYtaskToolStripMenuItem.Image = My.Resources.Resources.plus
        Me.AddNewPAYtaskToolStripMenuItem.Name = "AddNewPAYtaskToolStripMenuItem"
        resources.ApplyResources(Me.AddNewPAYtaskToolStripMenuItem, "AddNewPAYtaskToolStripMenuItem")
        '
        'BeforeSelectedToolStripMenuItem
        '
        Me.BeforeSelectedToolStripMenuItem.Image = My.Resources.Resources.LeftTopArrow
        Me.BeforeSelectedToolStripMenuItem.Name = "BeforeSelectedToolStripMenuItem"
        resources.ApplyResources(Me.BeforeSelectedToolStripMenuItem, "BeforeSelectedToolStripMenuItem")
        '
        'AfterSelectedToolStripMenuItem
        '
        Me.AfterSelectedToolStripMenuItem.Image = My.Resources.Resources.LeftBotArrow
        Me.AfterSelectedToolStripMenuItem.Name = "AfterSelectedToolStripMenuItem"
        resources.ApplyResources(Me.AfterSelectedToolStripMenuItem, "AfterSelectedToolStripMenuItem")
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
        Me.SplitContainer2.Panel1.Controls.Add(Me.GroupBox1_Subcon)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button3_Print)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2_PageSetup)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2_Undo)
        Me.HelpProvider_Payments.SetHelpKeyword(Me.SplitContainer2.Panel1, resources.GetString("SplitContainer2.Panel1.HelpKeyword"))
        Me.HelpProvider_Payments.SetHelpNavigator(Me.SplitContainer2.Panel1, CType(resources.GetObject("SplitContainer2.Panel1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider_Payments.SetShowHelp(Me.SplitContainer2.Panel1, CType(resources.GetObject("SplitContainer2.Panel1.ShowHelp"), Boolean))
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1_Close)
        Me.HelpProvider_Payments.SetShowHelp(Me.SplitContainer2.Panel2, CType(resources.GetObject("SplitContainer2.Panel2.ShowHelp"), Boolean))
        Me.HelpProvider_Payments.SetShowHelp(Me.SplitContainer2, CType(resources.GetObject("SplitContainer2.ShowHelp"), Boolean))
        '
        'GroupBox1_Subcon
        '
        Me.GroupBox1_Subcon.Controls.Add(Me.Label2_CostIN)
        Me.GroupBox1_Subcon.Controls.Add(Me.Label6_CostINSumValue)
        Me.GroupBox1_Subcon.Controls.Add(Me.Label4_ActsINValue)
        Me.GroupBox1_Subcon.Controls.Add(Me.Label1_Payments)
        Me.GroupBox1_Subcon.Controls.Add(Me.Label5_CostINSum)
        Me.GroupBox1_Subcon.Controls.Add(Me.Label4_ActsIN)
        Me.GroupBox1_Subcon.Controls.Add(Me.Label3_ActualIN)
        Me.GroupBox1_Subcon.Controls.Add(Me.Label2_CostINValue)
        Me.GroupBox1_Subcon.Controls.Add(Me.Label1_PaymentsValue)
        Me.GroupBox1_Subcon.Controls.Add(Me.Label3_FactINValue)
        resources.ApplyResources(Me.GroupBox1_Subcon, "GroupBox1_Subcon")
        Me.GroupBox1_Subcon.Name = "GroupBox1_Subcon"
        Me.HelpProvider_Payments.SetShowHelp(Me.GroupBox1_Subcon, CType(resources.GetObject("GroupBox1_Subcon.ShowHelp"), Boolean))
        Me.GroupBox1_Subcon.TabStop = False
        '
        'Label2_CostIN
        '
        resources.ApplyResources(Me.Label2_CostIN, "Label2_CostIN")
        Me.Label2_CostIN.Name = "Label2_CostIN"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label2_CostIN, CType(resources.GetObject("Label2_CostIN.ShowHelp"), Boolean))
        '
        'Label6_CostINSumValue
        '
        Me.Label6_CostINSumValue.AutoEllipsis = True
        resources.ApplyResources(Me.Label6_CostINSumValue, "Label6_CostINSumValue")
        Me.Label6_CostINSumValue.ForeColor = System.Drawing.SystemColors.GrayText
        Me.Label6_CostINSumValue.Name = "Label6_CostINSumValue"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label6_CostINSumValue, CType(resources.GetObject("Label6_CostINSumValue.ShowHelp"), Boolean))
        '
        'Label4_ActsINValue
        '
        Me.Label4_ActsINValue.AutoEllipsis = True
        resources.ApplyResources(Me.Label4_ActsINValue, "Label4_ActsINValue")
        Me.Label4_ActsINValue.Name = "Label4_ActsINValue"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label4_ActsINValue, CType(resources.GetObject("Label4_ActsINValue.ShowHelp"), Boolean))
        '
        'Label1_Payments
        '
        resources.ApplyResources(Me.Label1_Payments, "Label1_Payments")
        Me.Label1_Payments.Name = "Label1_Payments"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label1_Payments, CType(resources.GetObject("Label1_Payments.ShowHelp"), Boolean))
        '
        'Label5_CostINSum
        '
        Me.Label5_CostINSum.ForeColor = System.Drawing.SystemColors.GrayText
        resources.ApplyResources(Me.Label5_CostINSum, "Label5_CostINSum")
        Me.Label5_CostINSum.Name = "Label5_CostINSum"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label5_CostINSum, CType(resources.GetObject("Label5_CostINSum.ShowHelp"), Boolean))
        '
        'Label4_ActsIN
        '
        resources.ApplyResources(Me.Label4_ActsIN, "Label4_ActsIN")
        Me.Label4_ActsIN.Name = "Label4_ActsIN"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label4_ActsIN, CType(resources.GetObject("Label4_ActsIN.ShowHelp"), Boolean))
        '
        'Label3_ActualIN
        '
        resources.ApplyResources(Me.Label3_ActualIN, "Label3_ActualIN")
        Me.Label3_ActualIN.Name = "Label3_ActualIN"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label3_ActualIN, CType(resources.GetObject("Label3_ActualIN.ShowHelp"), Boolean))
        '
        'Label2_CostINValue
        '
        Me.Label2_CostINValue.AutoEllipsis = True
        resources.ApplyResources(Me.Label2_CostINValue, "Label2_CostINValue")
        Me.Label2_CostINValue.Name = "Label2_CostINValue"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label2_CostINValue, CType(resources.GetObject("Label2_CostINValue.ShowHelp"), Boolean))
        '
        'Label1_PaymentsValue
        '
        Me.Label1_PaymentsValue.AutoEllipsis = True
        resources.ApplyResources(Me.Label1_PaymentsValue, "Label1_PaymentsValue")
        Me.Label1_PaymentsValue.Name = "Label1_PaymentsValue"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label1_PaymentsValue, CType(resources.GetObject("Label1_PaymentsValue.ShowHelp"), Boolean))
        '
        'Label3_FactINValue
        '
        Me.Label3_FactINValue.AutoEllipsis = True
        resources.ApplyResources(Me.Label3_FactINValue, "Label3_FactINValue")
        Me.Label3_FactINValue.Name = "Label3_FactINValue"
        Me.HelpProvider_Payments.SetShowHelp(Me.Label3_FactINValue, CType(resources.GetObject("Label3_FactINValue.ShowHelp"), Boolean))
        '
        'Button3_Print
        '
        Me.Button3_Print.Image = My.Resources.DALREBEX_Resources.PrintButton
        resources.ApplyResources(Me.Button3_Print, "Button3_Print")
        Me.Button3_Print.Name = "Button3_Print"
        Me.HelpProvider_Payments.SetShowHelp(Me.Button3_Print, CType(resources.GetObject("Button3_Print.ShowHelp"), Boolean))
        Me.Button3_Print.UseVisualStyleBackColor = True
        '
        'Button2_PageSetup
        '
        Me.Button2_PageSetup.Image = My.Resources.DALREBEX_Resources.PageSetupButton
        resources.ApplyResources(Me.Button2_PageSetup, "Button2_PageSetup")
        Me.Button2_PageSetup.Name = "Button2_PageSetup"
        Me.HelpProvider_Payments.SetShowHelp(Me.Button2_PageSetup, CType(resources.GetObject("Button2_PageSetup.ShowHelp"), Boolean))
        Me.Button2_PageSetup.UseVisualStyleBackColor = True
        '
        'Button2_Undo
        '
        resources.ApplyResources(Me.Button2_Undo, "Button2_Undo")
        Me.Button2_Undo.Image = My.Resources.DALREBEX_Resources.UndoButton
        Me.Button2_Undo.Name = "Button2_Undo"
        Me.HelpProvider_Payments.SetShowHelp(Me.Button2_Undo, CType(resources.GetObject("Button2_Undo.ShowHelp"), Boolean))
        Me.Button2_Undo.Tag = "Отменить последнее действие"
        Me.Button2_Undo.UseVisualStyleBackColor = True
        '
        'Button1_Close
        '
        resources.ApplyResources(Me.Button1_Close, "Button1_Close")
        Me.Button1_Close.Name = "Button1_Close"
        Me.HelpProvider_Payments.SetShowHelp(Me.Button1_Close, CType(resources.GetObject("Button1_Close.ShowHelp"), Boolean))
        Me.Button1_Close.UseVisualStyleBackColor = True
        '
        'EventLog1
        '
        Me.EventLog1.SynchronizingObject = Me
        '
        'DALREBEX_Grid_Payments
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.HelpButton = True
        Me.HelpProvider_Payments.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.HelpProvider_Payments.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DALREBEX_Grid_Payments"
        Me.HelpProvider_Payments.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.GroupBox1_Subcon.ResumeLayout(False)
        CType(Me.EventLog1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SGrid_Payments As WinFrame.WinGrid.WinGrid
    Private WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents Button1_Close As Button
    Private TaskName As WinFrame.WinGrid.GridColumn
    Private Progress As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Private Start As WinFrame.WinGrid.Specialized.GridDateTimeColumn
    Private PaidIN As WinFrame.WinGrid.GridColumn
    Private PaidOUT As WinFrame.WinGrid.GridColumn
    Private TaskID As WinFrame.WinGrid.GridColumn
    Private AssgID As WinFrame.WinGrid.GridColumn
    Private WithEvents Subcontractor As WinFrame.WinGrid.GridColumn
    Private WithEvents Constraint As WinFrame.WinGrid.Specialized.GridConditionalImageColumn
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents TSM1_AddTaskLink As ToolStripMenuItem
    Friend WithEvents Button2_Undo As Button
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents Button3_Print As Button
    Friend WithEvents Button2_PageSetup As Button
    Friend WithEvents TSMI2_ChngSupplier As ToolStripMenuItem
    Friend WithEvents HelpProvider_Payments As HelpProvider
    Friend WithEvents Label2_CostIN As Label
    Friend WithEvents Label1_Payments As Label
    Friend WithEvents Label4_ActsIN As Label
    Friend WithEvents Label3_ActualIN As Label
    Friend WithEvents Label4_ActsINValue As Label
    Friend WithEvents Label2_CostINValue As Label
    Friend WithEvents Label3_FactINValue As Label
    Friend WithEvents Label1_PaymentsValue As Label
    Friend WithEvents GroupBox1_Subcon As GroupBox
    Friend WithEvents IsFromSummaryIN As WinFrame.WinGrid.Specialized.GridCheckBoxColumn
    Friend WithEvents PercentIN As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Friend WithEvents Label6_CostINSumValue As Label
    Friend WithEvents Label5_CostINSum As Label
    Friend WithEvents TSMI3_CreateGOP As ToolStripMenuItem
    Friend WithEvents EventLog1 As EventLog
    Friend WithEvents Estimated As WinFrame.WinGrid.Specialized.GridCheckBoxColumn
    Friend WithEvents AddNewPAYtaskToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BeforeSelectedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AfterSelectedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AddSummaryToolStripMenuItem As ToolStripMenuItem
End Class
