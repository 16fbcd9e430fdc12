<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectReportSchema
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectReportSchema))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbExport = New System.Windows.Forms.ToolStripButton()
        Me.tsbImport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbDeleteSchema = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopySchema = New System.Windows.Forms.ToolStripButton()
        Me.tsbCreateSchema = New System.Windows.Forms.ToolStripButton()
        Me.tsbEditSchema = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSendSchema = New System.Windows.Forms.ToolStripButton()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.dgvShemasReports = New System.Windows.Forms.DataGridView()
        Me.IDreport = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyncReport = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.gb_OutPath = New System.Windows.Forms.GroupBox()
        Me.LbLink_Path = New System.Windows.Forms.LinkLabel()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.taskFilter = New System.Windows.Forms.ComboBox()
        Me.TSDGroup3 = New System.Windows.Forms.GroupBox()
        Me.dimension_day = New System.Windows.Forms.RadioButton()
        Me.dimension_week = New System.Windows.Forms.RadioButton()
        Me.dimension_month = New System.Windows.Forms.RadioButton()
        Me.TSDGroup2 = New System.Windows.Forms.GroupBox()
        Me.customPeriod = New System.Windows.Forms.RadioButton()
        Me.entireProject = New System.Windows.Forms.RadioButton()
        Me.periodFinish = New System.Windows.Forms.DateTimePicker()
        Me.periodStart = New System.Windows.Forms.DateTimePicker()
        Me.lb_Period = New System.Windows.Forms.Label()
        Me.lb_Granularity = New System.Windows.Forms.Label()
        Me.lb_TaskFilter = New System.Windows.Forms.Label()
        Me.lb_ResFilter = New System.Windows.Forms.Label()
        Me.cbResFilterList = New System.Windows.Forms.ComboBox()
        Me.lb_Description = New System.Windows.Forms.Label()
        Me.bt_Edit = New System.Windows.Forms.Button()
        Me.tb_DescriptionContent = New System.Windows.Forms.TextBox()
        Me.gb_ExcelTemplaePath = New System.Windows.Forms.GroupBox()
        Me.lb_TemplatePath = New System.Windows.Forms.LinkLabel()
        Me.Lbl_Info = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.dgvShemasReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_OutPath.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TSDGroup3.SuspendLayout()
        Me.TSDGroup2.SuspendLayout()
        Me.gb_ExcelTemplaePath.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.ToolStripSeparator1, Me.tsbExport, Me.tsbImport, Me.ToolStripSeparator2, Me.tsbDeleteSchema, Me.tsbCopySchema, Me.tsbCreateSchema, Me.tsbEditSchema, Me.ToolStripSeparator3, Me.tsbSendSchema})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbCancel
        '
        Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.tsbCancel, "tsbCancel")
        Me.tsbCancel.Image = My.Resources.Resources.Exit2
        Me.tsbCancel.Name = "tsbCancel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'tsbExport
        '
        Me.tsbExport.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbExport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbExport.Name = "tsbExport"
        resources.ApplyResources(Me.tsbExport, "tsbExport")
        '
        'tsbImport
        '
        Me.tsbImport.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbImport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbImport.Name = "tsbImport"
        resources.ApplyResources(Me.tsbImport, "tsbImport")
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'tsbDeleteSchema
        '
        Me.tsbDeleteSchema.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDeleteSchema.Image = My.Resources.Resources.delete_16
        resources.ApplyResources(Me.tsbDeleteSchema, "tsbDeleteSchema")
        Me.tsbDeleteSchema.Name = "tsbDeleteSchema"
        '
        'tsbCopySchema
        '
        Me.tsbCopySchema.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCopySchema.Image = My.Resources.Resources.page_2_copy
        resources.ApplyResources(Me.tsbCopySchema, "tsbCopySchema")
        Me.tsbCopySchema.Name = "tsbCopySchema"
        '
        'tsbCreateSchema
        '
        Me.tsbCreateSchema.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCreateSchema.Image = My.Resources.Resources.add_16
        Me.tsbCreateSchema.Name = "tsbCreateSchema"
        resources.ApplyResources(Me.tsbCreateSchema, "tsbCreateSchema")
        '
        'tsbEditSchema
        '
        Me.tsbEditSchema.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.tsbEditSchema, "tsbEditSchema")
        Me.tsbEditSchema.Image = My.Resources.Resources.edit_16
        Me.tsbEditSchema.Name = "tsbEditSchema"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'tsbSendSchema
        '
        resources.ApplyResources(Me.tsbSendSchema, "tsbSendSchema")
        Me.tsbSendSchema.Image = My.Resources.Resources.PubToExcel
        Me.tsbSendSchema.Name = "tsbSendSchema"
        '
        'ofd
        '
        resources.ApplyResources(Me.ofd, "ofd")
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgvShemasReports)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SplitContainer2.Panel2.Controls.Add(Me.gb_OutPath)
        '
        'dgvShemasReports
        '
        Me.dgvShemasReports.AllowUserToAddRows = False
        Me.dgvShemasReports.AllowUserToDeleteRows = False
        Me.dgvShemasReports.AllowUserToResizeRows = False
        Me.dgvShemasReports.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvShemasReports.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvShemasReports.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvShemasReports.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvShemasReports.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDreport, Me.SyncReport})
        resources.ApplyResources(Me.dgvShemasReports, "dgvShemasReports")
        Me.dgvShemasReports.MultiSelect = False
        Me.dgvShemasReports.Name = "dgvShemasReports"
        Me.dgvShemasReports.RowHeadersVisible = False
        Me.dgvShemasReports.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'IDreport
        '
        Me.IDreport.DataPropertyName = "IDreport"
        Me.IDreport.FillWeight = 102.4536!
        resources.ApplyResources(Me.IDreport, "IDreport")
        Me.IDreport.Name = "IDreport"
        Me.IDreport.ReadOnly = True
        '
        'SyncReport
        '
        Me.SyncReport.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SyncReport.DataPropertyName = "SyncReport"
        Me.SyncReport.FillWeight = 86.17589!
        resources.ApplyResources(Me.SyncReport, "SyncReport")
        Me.SyncReport.Name = "SyncReport"
        Me.SyncReport.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SyncReport.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'gb_OutPath
        '
        Me.gb_OutPath.Controls.Add(Me.LbLink_Path)
        resources.ApplyResources(Me.gb_OutPath, "gb_OutPath")
        Me.gb_OutPath.Name = "gb_OutPath"
        Me.gb_OutPath.TabStop = False
        '
        'LbLink_Path
        '
        resources.ApplyResources(Me.LbLink_Path, "LbLink_Path")
        Me.LbLink_Path.Name = "LbLink_Path"
        Me.LbLink_Path.TabStop = True
        '
        'SplitContainer3
        '
        resources.ApplyResources(Me.SplitContainer3, "SplitContainer3")
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SplitContainer3.Panel2.Controls.Add(Me.gb_ExcelTemplaePath)
        Me.SplitContainer3.Panel2.Controls.Add(Me.Lbl_Info)
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.taskFilter, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TSDGroup3, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TSDGroup2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_Period, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_Granularity, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_TaskFilter, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_ResFilter, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cbResFilterList, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_Description, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_Edit, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_DescriptionContent, 1, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'taskFilter
        '
        resources.ApplyResources(Me.taskFilter, "taskFilter")
        Me.taskFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.taskFilter.FormattingEnabled = True
        Me.taskFilter.Name = "taskFilter"
        '
        'TSDGroup3
        '
        Me.TSDGroup3.Controls.Add(Me.dimension_day)
        Me.TSDGroup3.Controls.Add(Me.dimension_week)
        Me.TSDGroup3.Controls.Add(Me.dimension_month)
        resources.ApplyResources(Me.TSDGroup3, "TSDGroup3")
        Me.TSDGroup3.Name = "TSDGroup3"
        Me.TSDGroup3.TabStop = False
        Me.TSDGroup3.Tag = "Month"
        '
        'dimension_day
        '
        resources.ApplyResources(Me.dimension_day, "dimension_day")
        Me.dimension_day.Name = "dimension_day"
        Me.dimension_day.Tag = "Day"
        Me.dimension_day.UseVisualStyleBackColor = True
        '
        'dimension_week
        '
        resources.ApplyResources(Me.dimension_week, "dimension_week")
        Me.dimension_week.Checked = True
        Me.dimension_week.Name = "dimension_week"
        Me.dimension_week.TabStop = True
        Me.dimension_week.Tag = "Week"
        Me.dimension_week.UseVisualStyleBackColor = True
        '
        'dimension_month
        '
        resources.ApplyResources(Me.dimension_month, "dimension_month")
        Me.dimension_month.Name = "dimension_month"
        Me.dimension_month.Tag = "Month"
        Me.dimension_month.UseVisualStyleBackColor = True
        '
        'TSDGroup2
        '
        Me.TSDGroup2.Controls.Add(Me.customPeriod)
        Me.TSDGroup2.Controls.Add(Me.entireProject)
        Me.TSDGroup2.Controls.Add(Me.periodFinish)
        Me.TSDGroup2.Controls.Add(Me.periodStart)
        resources.ApplyResources(Me.TSDGroup2, "TSDGroup2")
        Me.TSDGroup2.Name = "TSDGroup2"
        Me.TSDGroup2.TabStop = False
        '
        'customPeriod
        '
        resources.ApplyResources(Me.customPeriod, "customPeriod")
        Me.customPeriod.Name = "customPeriod"
        Me.customPeriod.Tag = "Custom"
        Me.customPeriod.UseVisualStyleBackColor = True
        '
        'entireProject
        '
        resources.ApplyResources(Me.entireProject, "entireProject")
        Me.entireProject.Checked = True
        Me.entireProject.Name = "entireProject"
        Me.entireProject.TabStop = True
        Me.entireProject.Tag = "Entire"
        Me.entireProject.UseVisualStyleBackColor = True
        '
        'periodFinish
        '
        Me.periodFinish.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.periodFinish, "periodFinish")
        Me.periodFinish.Name = "periodFinish"
        '
        'periodStart
        '
        Me.periodStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.periodStart, "periodStart")
        Me.periodStart.Name = "periodStart"
        '
        'lb_Period
        '
        resources.ApplyResources(Me.lb_Period, "lb_Period")
        Me.lb_Period.Name = "lb_Period"
        '
        'lb_Granularity
        '
        resources.ApplyResources(Me.lb_Granularity, "lb_Granularity")
        Me.lb_Granularity.Name = "lb_Granularity"
        '
        'lb_TaskFilter
        '
        resources.ApplyResources(Me.lb_TaskFilter, "lb_TaskFilter")
        Me.lb_TaskFilter.Name = "lb_TaskFilter"
        '
        'lb_ResFilter
        '
        resources.ApplyResources(Me.lb_ResFilter, "lb_ResFilter")
        Me.lb_ResFilter.Name = "lb_ResFilter"
        '
        'cbResFilterList
        '
        resources.ApplyResources(Me.cbResFilterList, "cbResFilterList")
        Me.cbResFilterList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbResFilterList.FormattingEnabled = True
        Me.cbResFilterList.Name = "cbResFilterList"
        '
        'lb_Description
        '
        resources.ApplyResources(Me.lb_Description, "lb_Description")
        Me.lb_Description.Name = "lb_Description"
        '
        'bt_Edit
        '
        resources.ApplyResources(Me.bt_Edit, "bt_Edit")
        Me.bt_Edit.Name = "bt_Edit"
        Me.bt_Edit.UseVisualStyleBackColor = True
        '
        'tb_DescriptionContent
        '
        resources.ApplyResources(Me.tb_DescriptionContent, "tb_DescriptionContent")
        Me.tb_DescriptionContent.Name = "tb_DescriptionContent"
        Me.tb_DescriptionContent.ReadOnly = True
        '
        'gb_ExcelTemplaePath
        '
        Me.gb_ExcelTemplaePath.Controls.Add(Me.lb_TemplatePath)
        resources.ApplyResources(Me.gb_ExcelTemplaePath, "gb_ExcelTemplaePath")
        Me.gb_ExcelTemplaePath.Name = "gb_ExcelTemplaePath"
        Me.gb_ExcelTemplaePath.TabStop = False
        '
        'lb_TemplatePath
        '
        resources.ApplyResources(Me.lb_TemplatePath, "lb_TemplatePath")
        Me.lb_TemplatePath.Name = "lb_TemplatePath"
        Me.lb_TemplatePath.TabStop = True
        '
        'Lbl_Info
        '
        resources.ApplyResources(Me.Lbl_Info, "Lbl_Info")
        Me.Lbl_Info.Name = "Lbl_Info"
        '
        'SelectReportSchema
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelectReportSchema"
        Me.ShowInTaskbar = False
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.dgvShemasReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_OutPath.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TSDGroup3.ResumeLayout(False)
        Me.TSDGroup3.PerformLayout()
        Me.TSDGroup2.ResumeLayout(False)
        Me.TSDGroup2.PerformLayout()
        Me.gb_ExcelTemplaePath.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbSendSchema As ToolStripButton
    Friend WithEvents tsbDeleteSchema As ToolStripButton
    Friend WithEvents tsbEditSchema As ToolStripButton
    Friend WithEvents tsbCopySchema As ToolStripButton
    Friend WithEvents tsbCreateSchema As ToolStripButton
    Friend WithEvents tsbCancel As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents tsbExport As ToolStripButton
    Friend WithEvents tsbImport As ToolStripButton
    Friend WithEvents ofd As OpenFileDialog
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents dgvShemasReports As DataGridView
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents LbLink_Path As LinkLabel
    Friend WithEvents Lbl_Info As Label
    Friend WithEvents IDreport As DataGridViewTextBoxColumn
    Friend WithEvents SyncReport As DataGridViewCheckBoxColumn
    Friend WithEvents gb_OutPath As GroupBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lb_Period As Label
    Friend WithEvents lb_Granularity As Label
    Friend WithEvents lb_TaskFilter As Label
    Friend WithEvents lb_ResFilter As Label
    Friend WithEvents gb_ExcelTemplaePath As GroupBox
    Friend WithEvents lb_TemplatePath As LinkLabel
    Friend WithEvents TSDGroup2 As GroupBox
    Friend WithEvents customPeriod As RadioButton
    Friend WithEvents entireProject As RadioButton
    Friend WithEvents periodFinish As DateTimePicker
    Friend WithEvents periodStart As DateTimePicker
    Friend WithEvents TSDGroup3 As GroupBox
    Friend WithEvents dimension_day As RadioButton
    Friend WithEvents dimension_week As RadioButton
    Friend WithEvents dimension_month As RadioButton
    Friend WithEvents taskFilter As ComboBox
    Friend WithEvents cbResFilterList As ComboBox
    Friend WithEvents lb_Description As Label
    Friend WithEvents bt_Edit As Button
    Friend WithEvents tb_DescriptionContent As TextBox
End Class
