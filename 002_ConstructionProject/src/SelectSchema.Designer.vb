<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectSchema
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SelectSchema))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvShemas = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sync = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IsReport = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbExport = New System.Windows.Forms.ToolStripButton()
        Me.tsbImport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbDeleteSchema = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopySchema = New System.Windows.Forms.ToolStripButton()
        Me.tsbEditSchema = New System.Windows.Forms.ToolStripButton()
        Me.tsbCreateSchema = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSendSchema = New System.Windows.Forms.ToolStripButton()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.LbLink_Path = New System.Windows.Forms.LinkLabel()
        Me.Lbl_OutPath = New System.Windows.Forms.Label()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.dgvShemasReports = New System.Windows.Forms.DataGridView()
        Me.IDreport = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyncReport = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Lbl_Info = New System.Windows.Forms.Label()
        CType(Me.dgvShemas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.dgvShemasReports, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvShemas
        '
        Me.dgvShemas.AllowUserToAddRows = False
        Me.dgvShemas.AllowUserToDeleteRows = False
        Me.dgvShemas.AllowUserToResizeRows = False
        Me.dgvShemas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvShemas.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvShemas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgvShemas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvShemas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Sync, Me.IsReport})
        resources.ApplyResources(Me.dgvShemas, "dgvShemas")
        Me.dgvShemas.MultiSelect = False
        Me.dgvShemas.Name = "dgvShemas"
        Me.dgvShemas.RowHeadersVisible = False
        Me.dgvShemas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.FillWeight = 102.4536!
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'Sync
        '
        Me.Sync.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Sync.DataPropertyName = "Sync"
        Me.Sync.FillWeight = 86.17589!
        resources.ApplyResources(Me.Sync, "Sync")
        Me.Sync.Name = "Sync"
        Me.Sync.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Sync.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'IsReport
        '
        Me.IsReport.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.IsReport.DataPropertyName = "IsReport"
        resources.ApplyResources(Me.IsReport, "IsReport")
        Me.IsReport.Name = "IsReport"
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.ToolStripSeparator1, Me.tsbExport, Me.tsbImport, Me.ToolStripSeparator2, Me.tsbDeleteSchema, Me.tsbCopySchema, Me.tsbEditSchema, Me.tsbCreateSchema, Me.ToolStripSeparator3, Me.tsbSendSchema})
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
        Me.tsbDeleteSchema.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbDeleteSchema, "tsbDeleteSchema")
        Me.tsbDeleteSchema.Name = "tsbDeleteSchema"
        '
        'tsbCopySchema
        '
        Me.tsbCopySchema.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCopySchema.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbCopySchema, "tsbCopySchema")
        Me.tsbCopySchema.Name = "tsbCopySchema"
        '
        'tsbEditSchema
        '
        Me.tsbEditSchema.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbEditSchema.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbEditSchema, "tsbEditSchema")
        Me.tsbEditSchema.Name = "tsbEditSchema"
        '
        'tsbCreateSchema
        '
        Me.tsbCreateSchema.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCreateSchema.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbCreateSchema, "tsbCreateSchema")
        Me.tsbCreateSchema.Name = "tsbCreateSchema"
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
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer3)
        Me.SplitContainer1.Panel2Collapsed = True
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.dgvShemas)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SplitContainer2.Panel2.Controls.Add(Me.LbLink_Path)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Lbl_OutPath)
        '
        'LbLink_Path
        '
        resources.ApplyResources(Me.LbLink_Path, "LbLink_Path")
        Me.LbLink_Path.Name = "LbLink_Path"
        Me.LbLink_Path.TabStop = True
        '
        'Lbl_OutPath
        '
        resources.ApplyResources(Me.Lbl_OutPath, "Lbl_OutPath")
        Me.Lbl_OutPath.Name = "Lbl_OutPath"
        '
        'SplitContainer3
        '
        resources.ApplyResources(Me.SplitContainer3, "SplitContainer3")
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.dgvShemasReports)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.SplitContainer3.Panel2.Controls.Add(Me.Lbl_Info)
        '
        'dgvShemasReports
        '
        Me.dgvShemasReports.AllowUserToAddRows = False
        Me.dgvShemasReports.AllowUserToDeleteRows = False
        Me.dgvShemasReports.AllowUserToResizeRows = False
        Me.dgvShemasReports.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvShemasReports.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvShemasReports.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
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
        'Lbl_Info
        '
        resources.ApplyResources(Me.Lbl_Info, "Lbl_Info")
        Me.Lbl_Info.Name = "Lbl_Info"
        '
        'SelectSchema
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SelectSchema"
        Me.ShowInTaskbar = False
        CType(Me.dgvShemas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.Panel2.PerformLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.Panel2.PerformLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        CType(Me.dgvShemasReports, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvShemas As DataGridView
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
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents Sync As DataGridViewCheckBoxColumn
    Friend WithEvents IsReport As DataGridViewCheckBoxColumn
    Friend WithEvents IDreport As DataGridViewTextBoxColumn
    Friend WithEvents SyncReport As DataGridViewCheckBoxColumn
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents SplitContainer3 As SplitContainer
    Friend WithEvents LbLink_Path As LinkLabel
    Friend WithEvents Lbl_OutPath As Label
    Friend WithEvents Lbl_Info As Label
End Class
