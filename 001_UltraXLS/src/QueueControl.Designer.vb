<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QueueControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(QueueControl))
        Me.scProcessorLog = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvFormQ = New System.Windows.Forms.DataGridView()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CurStartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NextStartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvFormQL = New System.Windows.Forms.DataGridView()
        Me.l_Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_FormId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_UserName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_FormName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_UserPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_WorkStartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_WorkEndDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L_Errors = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbForms = New System.Windows.Forms.ComboBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tbsSync = New System.Windows.Forms.ToolStripButton()
        Me.tsbToExcel = New System.Windows.Forms.ToolStripButton()
        CType(Me.scProcessorLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scProcessorLog.Panel1.SuspendLayout()
        Me.scProcessorLog.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvFormQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvFormQL, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'scProcessorLog
        '
        Me.scProcessorLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scProcessorLog.Location = New System.Drawing.Point(0, 0)
        Me.scProcessorLog.Name = "scProcessorLog"
        '
        'scProcessorLog.Panel1
        '
        Me.scProcessorLog.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.scProcessorLog.Panel1.Controls.Add(Me.ToolStrip1)
        Me.scProcessorLog.Panel2Collapsed = True
        Me.scProcessorLog.Size = New System.Drawing.Size(831, 462)
        Me.scProcessorLog.SplitterDistance = 1078
        Me.scProcessorLog.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 224.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgvFormQ, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvFormQL, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cbForms, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(831, 412)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'dgvFormQ
        '
        Me.dgvFormQ.AllowUserToAddRows = False
        Me.dgvFormQ.AllowUserToDeleteRows = False
        Me.dgvFormQ.AllowUserToOrderColumns = True
        Me.dgvFormQ.AllowUserToResizeRows = False
        Me.dgvFormQ.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvFormQ.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvFormQ.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFormQ.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id, Me.FormId, Me.UserCode, Me.UserName, Me.FormName, Me.UserPath, Me.Status, Me.CurStartDate, Me.NextStartDate})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvFormQ, 2)
        Me.dgvFormQ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFormQ.Location = New System.Drawing.Point(3, 30)
        Me.dgvFormQ.MultiSelect = False
        Me.dgvFormQ.Name = "dgvFormQ"
        Me.dgvFormQ.ReadOnly = True
        Me.dgvFormQ.RowHeadersVisible = False
        Me.dgvFormQ.RowTemplate.Height = 24
        Me.dgvFormQ.Size = New System.Drawing.Size(825, 208)
        Me.dgvFormQ.TabIndex = 1
        '
        'Id
        '
        Me.Id.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Id.DataPropertyName = "Id"
        Me.Id.HeaderText = "Id"
        Me.Id.MinimumWidth = 2
        Me.Id.Name = "Id"
        Me.Id.ReadOnly = True
        Me.Id.Width = 20
        '
        'FormId
        '
        Me.FormId.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.FormId.DataPropertyName = "FormId"
        Me.FormId.HeaderText = "FormId"
        Me.FormId.Name = "FormId"
        Me.FormId.ReadOnly = True
        Me.FormId.Width = 50
        '
        'UserCode
        '
        Me.UserCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.UserCode.DataPropertyName = "UserCode"
        Me.UserCode.HeaderText = "UserCode"
        Me.UserCode.Name = "UserCode"
        Me.UserCode.ReadOnly = True
        Me.UserCode.Visible = False
        Me.UserCode.Width = 96
        '
        'UserName
        '
        Me.UserName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.UserName.DataPropertyName = "UserName"
        Me.UserName.HeaderText = "UserName"
        Me.UserName.Name = "UserName"
        Me.UserName.ReadOnly = True
        Me.UserName.Width = 150
        '
        'FormName
        '
        Me.FormName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.FormName.DataPropertyName = "FormName"
        Me.FormName.HeaderText = "FormName"
        Me.FormName.Name = "FormName"
        Me.FormName.ReadOnly = True
        '
        'UserPath
        '
        Me.UserPath.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.UserPath.DataPropertyName = "UserPath"
        Me.UserPath.HeaderText = "UserPath"
        Me.UserPath.Name = "UserPath"
        Me.UserPath.ReadOnly = True
        Me.UserPath.Width = 350
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Status"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'CurStartDate
        '
        Me.CurStartDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.CurStartDate.DataPropertyName = "CurStartDate"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.CurStartDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.CurStartDate.HeaderText = "CurStartDate"
        Me.CurStartDate.Name = "CurStartDate"
        Me.CurStartDate.ReadOnly = True
        Me.CurStartDate.Visible = False
        '
        'NextStartDate
        '
        Me.NextStartDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NextStartDate.DataPropertyName = "NextStartDate"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.NextStartDate.DefaultCellStyle = DataGridViewCellStyle2
        Me.NextStartDate.HeaderText = "NextStartDate"
        Me.NextStartDate.Name = "NextStartDate"
        Me.NextStartDate.ReadOnly = True
        Me.NextStartDate.Width = 99
        '
        'dgvFormQL
        '
        Me.dgvFormQL.AllowUserToAddRows = False
        Me.dgvFormQL.AllowUserToDeleteRows = False
        Me.dgvFormQL.AllowUserToOrderColumns = True
        Me.dgvFormQL.AllowUserToResizeRows = False
        Me.dgvFormQL.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvFormQL.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvFormQL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFormQL.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.l_Id, Me.L_FormId, Me.L_UserCode, Me.L_UserName, Me.L_FormName, Me.L_UserPath, Me.L_Status, Me.L_WorkStartDate, Me.L_WorkEndDate, Me.L_Errors})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvFormQL, 2)
        Me.dgvFormQL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFormQL.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgvFormQL.Location = New System.Drawing.Point(3, 271)
        Me.dgvFormQL.MultiSelect = False
        Me.dgvFormQL.Name = "dgvFormQL"
        Me.dgvFormQL.ReadOnly = True
        Me.dgvFormQL.RowHeadersVisible = False
        Me.dgvFormQL.RowTemplate.Height = 24
        Me.dgvFormQL.Size = New System.Drawing.Size(825, 138)
        Me.dgvFormQL.TabIndex = 2
        '
        'l_Id
        '
        Me.l_Id.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.l_Id.DataPropertyName = "Id"
        Me.l_Id.HeaderText = "Id"
        Me.l_Id.Name = "l_Id"
        Me.l_Id.ReadOnly = True
        Me.l_Id.Width = 20
        '
        'L_FormId
        '
        Me.L_FormId.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.L_FormId.DataPropertyName = "FormId"
        Me.L_FormId.HeaderText = "FormId"
        Me.L_FormId.Name = "L_FormId"
        Me.L_FormId.ReadOnly = True
        Me.L_FormId.Width = 50
        '
        'L_UserCode
        '
        Me.L_UserCode.DataPropertyName = "UserCode"
        Me.L_UserCode.HeaderText = "UserCode"
        Me.L_UserCode.Name = "L_UserCode"
        Me.L_UserCode.ReadOnly = True
        Me.L_UserCode.Visible = False
        '
        'L_UserName
        '
        Me.L_UserName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.L_UserName.DataPropertyName = "UserName"
        Me.L_UserName.HeaderText = "UserName"
        Me.L_UserName.Name = "L_UserName"
        Me.L_UserName.ReadOnly = True
        Me.L_UserName.Width = 150
        '
        'L_FormName
        '
        Me.L_FormName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.L_FormName.DataPropertyName = "FormName"
        Me.L_FormName.HeaderText = "FormName"
        Me.L_FormName.Name = "L_FormName"
        Me.L_FormName.ReadOnly = True
        '
        'L_UserPath
        '
        Me.L_UserPath.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.L_UserPath.DataPropertyName = "UserPath"
        Me.L_UserPath.HeaderText = "UserPath"
        Me.L_UserPath.Name = "L_UserPath"
        Me.L_UserPath.ReadOnly = True
        Me.L_UserPath.Width = 350
        '
        'L_Status
        '
        Me.L_Status.DataPropertyName = "Status"
        Me.L_Status.HeaderText = "Status"
        Me.L_Status.Name = "L_Status"
        Me.L_Status.ReadOnly = True
        '
        'L_WorkStartDate
        '
        Me.L_WorkStartDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.L_WorkStartDate.DataPropertyName = "WorkStartDate"
        Me.L_WorkStartDate.HeaderText = "WorkStartDate"
        Me.L_WorkStartDate.Name = "L_WorkStartDate"
        Me.L_WorkStartDate.ReadOnly = True
        Me.L_WorkStartDate.Width = 103
        '
        'L_WorkEndDate
        '
        Me.L_WorkEndDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.L_WorkEndDate.DataPropertyName = "WorkEndDate"
        Me.L_WorkEndDate.HeaderText = "WorkEndDate"
        Me.L_WorkEndDate.Name = "L_WorkEndDate"
        Me.L_WorkEndDate.ReadOnly = True
        '
        'L_Errors
        '
        Me.L_Errors.DataPropertyName = "ErrorText"
        Me.L_Errors.HeaderText = "Errors"
        Me.L_Errors.Name = "L_Errors"
        Me.L_Errors.ReadOnly = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Left
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(258, 27)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Очередь выгрузки форм  (время в формате UTC)"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label2.Location = New System.Drawing.Point(2, 255)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(603, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Список всех ранее выгруженных экземпляров формы  (время в формате UTC)"
        '
        'cbForms
        '
        Me.cbForms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbForms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbForms.FormattingEnabled = True
        Me.cbForms.Location = New System.Drawing.Point(609, 2)
        Me.cbForms.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.cbForms.Name = "cbForms"
        Me.cbForms.Size = New System.Drawing.Size(220, 21)
        Me.cbForms.TabIndex = 5
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRefresh, Me.tbsSync, Me.tsbToExcel})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(831, 50)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRefresh.Image = CType(resources.GetObject("tsbRefresh.Image"), System.Drawing.Image)
        Me.tsbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefresh.Name = "tsbRefresh"
        Me.tsbRefresh.Size = New System.Drawing.Size(65, 47)
        Me.tsbRefresh.Text = "Обновить"
        Me.tsbRefresh.ToolTipText = "Обновить список очередей и лог выгрузок"
        '
        'tbsSync
        '
        Me.tbsSync.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tbsSync.Image = CType(resources.GetObject("tbsSync.Image"), System.Drawing.Image)
        Me.tbsSync.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tbsSync.Name = "tbsSync"
        Me.tbsSync.Size = New System.Drawing.Size(115, 47)
        Me.tbsSync.Text = "Синхронизировать"
        Me.tbsSync.ToolTipText = "Синхронизировать формы со списком очередей"
        '
        'tsbToExcel
        '
        Me.tsbToExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbToExcel.Image = CType(resources.GetObject("tsbToExcel.Image"), System.Drawing.Image)
        Me.tsbToExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbToExcel.Name = "tsbToExcel"
        Me.tsbToExcel.Size = New System.Drawing.Size(96, 47)
        Me.tsbToExcel.Tag = ""
        Me.tsbToExcel.Text = "Открыть в Excel"
        Me.tsbToExcel.ToolTipText = "открыть в Excel"
        '
        'QueueControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.scProcessorLog)
        Me.Name = "QueueControl"
        Me.Size = New System.Drawing.Size(831, 462)
        Me.scProcessorLog.Panel1.ResumeLayout(False)
        CType(Me.scProcessorLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scProcessorLog.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvFormQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvFormQL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents scProcessorLog As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents dgvFormQ As DataGridView
    Friend WithEvents dgvFormQL As DataGridView
    Friend WithEvents tsbRefresh As ToolStripButton
    Friend WithEvents tsbToExcel As ToolStripButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents cbForms As ComboBox
    Friend WithEvents tbsSync As ToolStripButton
    Friend WithEvents Id As DataGridViewTextBoxColumn
    Friend WithEvents FormId As DataGridViewTextBoxColumn
    Friend WithEvents UserCode As DataGridViewTextBoxColumn
    Friend WithEvents UserName As DataGridViewTextBoxColumn
    Friend WithEvents FormName As DataGridViewTextBoxColumn
    Friend WithEvents UserPath As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
    Friend WithEvents CurStartDate As DataGridViewTextBoxColumn
    Friend WithEvents NextStartDate As DataGridViewTextBoxColumn
    Friend WithEvents l_Id As DataGridViewTextBoxColumn
    Friend WithEvents L_FormId As DataGridViewTextBoxColumn
    Friend WithEvents L_UserCode As DataGridViewTextBoxColumn
    Friend WithEvents L_UserName As DataGridViewTextBoxColumn
    Friend WithEvents L_FormName As DataGridViewTextBoxColumn
    Friend WithEvents L_UserPath As DataGridViewTextBoxColumn
    Friend WithEvents L_Status As DataGridViewTextBoxColumn
    Friend WithEvents L_WorkStartDate As DataGridViewTextBoxColumn
    Friend WithEvents L_WorkEndDate As DataGridViewTextBoxColumn
    Friend WithEvents L_Errors As DataGridViewTextBoxColumn
End Class
