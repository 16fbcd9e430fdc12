<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormManagerControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormManagerControl))
        Me.scFormTracking = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvFormTracking = New System.Windows.Forms.DataGridView()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FormName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UserPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkStartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkEndDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ErrorText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Label1 = New System.Windows.Forms.Label()
        Me.cbForms = New System.Windows.Forms.ComboBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbDeleteAll = New System.Windows.Forms.ToolStripButton()
        Me.tsbPush = New System.Windows.Forms.ToolStripButton()
        Me.tsbToExcel = New System.Windows.Forms.ToolStripButton()
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton()
        CType(Me.scFormTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scFormTracking.Panel1.SuspendLayout()
        Me.scFormTracking.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvFormTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'scFormTracking
        '
        Me.scFormTracking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scFormTracking.Location = New System.Drawing.Point(0, 0)
        Me.scFormTracking.Margin = New System.Windows.Forms.Padding(4)
        Me.scFormTracking.Name = "scFormTracking"
        '
        'scFormTracking.Panel1
        '
        Me.scFormTracking.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.scFormTracking.Panel1.Controls.Add(Me.ToolStrip1)
        '
        'scFormTracking.Panel2Collapsed
        '
        Me.scFormTracking.Panel2Collapsed = True
        Me.scFormTracking.Size = New System.Drawing.Size(1108, 569)
        Me.scFormTracking.SplitterDistance = 806
        Me.scFormTracking.SplitterWidth = 5
        Me.scFormTracking.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 299.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgvFormTracking, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbForms, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 62)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1108, 507)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'dgvFormTracking
        '
        Me.dgvFormTracking.AllowUserToAddRows = False
        Me.dgvFormTracking.AllowUserToDeleteRows = False
        Me.dgvFormTracking.AllowUserToOrderColumns = True
        Me.dgvFormTracking.AllowUserToResizeRows = False
        Me.dgvFormTracking.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvFormTracking.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvFormTracking.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFormTracking.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colId, Me.FormId, Me.UserCode, Me.UserName, Me.FormName, Me.UserPath, Me.Status, Me.CheckField, Me.WorkStartDate, Me.WorkEndDate, Me.ErrorText})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvFormTracking, 2)
        Me.dgvFormTracking.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFormTracking.Location = New System.Drawing.Point(4, 36)
        Me.dgvFormTracking.Margin = New System.Windows.Forms.Padding(4)
        Me.dgvFormTracking.MultiSelect = False
        Me.dgvFormTracking.Name = "dgvFormTracking"
        Me.dgvFormTracking.ReadOnly = True
        Me.dgvFormTracking.RowHeadersVisible = False
        Me.dgvFormTracking.RowTemplate.Height = 24
        Me.dgvFormTracking.Size = New System.Drawing.Size(1100, 467)
        Me.dgvFormTracking.TabIndex = 1
        '
        'colId
        '
        Me.colId.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colId.DataPropertyName = "Id"
        Me.colId.HeaderText = "Id"
        Me.colId.MinimumWidth = 2
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        Me.colId.Width = 20
        '
        'FormId
        '
        Me.FormId.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.FormId.DataPropertyName = "FormId"
        Me.FormId.HeaderText = "FormId"
        Me.FormId.Name = "FormId"
        Me.FormId.ReadOnly = True
        Me.FormId.Visible = False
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
        Me.UserName.HeaderText = "Имя пользователя"
        Me.UserName.Name = "UserName"
        Me.UserName.ReadOnly = True
        Me.UserName.Width = 150
        '
        'FormName
        '
        Me.FormName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.FormName.DataPropertyName = "FormName"
        Me.FormName.FillWeight = 130.0!
        Me.FormName.HeaderText = "Название формы"
        Me.FormName.Name = "FormName"
        Me.FormName.ReadOnly = True
        Me.FormName.Width = 130
        '
        'UserPath
        '
        Me.UserPath.DataPropertyName = "UserPath"
        Me.UserPath.HeaderText = "Путь"
        Me.UserPath.Name = "UserPath"
        Me.UserPath.ReadOnly = True
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Статус"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'CheckField
        '
        Me.CheckField.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.CheckField.DataPropertyName = "CheckField"
        Me.CheckField.HeaderText = "CheckField"
        Me.CheckField.Name = "CheckField"
        Me.CheckField.ReadOnly = True
        Me.CheckField.Visible = False
        Me.CheckField.Width = 50
        '
        'WorkStartDate
        '
        Me.WorkStartDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WorkStartDate.DataPropertyName = "WorkStartDate"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.WorkStartDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.WorkStartDate.FillWeight = 150.0!
        Me.WorkStartDate.HeaderText = "Начало обработки"
        Me.WorkStartDate.Name = "WorkStartDate"
        Me.WorkStartDate.ReadOnly = True
        Me.WorkStartDate.Width = 150
        '
        'WorkEndDate
        '
        Me.WorkEndDate.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.WorkEndDate.DataPropertyName = "WorkEndDate"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.WorkEndDate.DefaultCellStyle = DataGridViewCellStyle2
        Me.WorkEndDate.FillWeight = 150.0!
        Me.WorkEndDate.HeaderText = "Окончание обработки"
        Me.WorkEndDate.Name = "WorkEndDate"
        Me.WorkEndDate.ReadOnly = True
        Me.WorkEndDate.Width = 150
        '
        'ErrorText
        '
        Me.ErrorText.DataPropertyName = "ErrorText"
        Me.ErrorText.HeaderText = "ErrorText"
        Me.ErrorText.Name = "ErrorText"
        Me.ErrorText.ReadOnly = True
        Me.ErrorText.Visible = False
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Dock = System.Windows.Forms.DockStyle.Left
        Label1.Location = New System.Drawing.Point(4, 0)
        Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(525, 32)
        Label1.TabIndex = 3
        Label1.Text = "Список выгруженных форм и формы ""по требованию""  (время в формате UTC)"
        Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cbForms
        '
        Me.cbForms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbForms.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbForms.FormattingEnabled = True
        Me.cbForms.Location = New System.Drawing.Point(811, 2)
        Me.cbForms.Margin = New System.Windows.Forms.Padding(2)
        Me.cbForms.Name = "cbForms"
        Me.cbForms.Size = New System.Drawing.Size(295, 24)
        Me.cbForms.TabIndex = 5
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRefresh, Me.tsbDeleteAll, Me.tsbPush, Me.tsbToExcel, Me.tsbDelete})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1108, 62)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRefresh.Image = CType(resources.GetObject("tsbRefresh.Image"), System.Drawing.Image)
        Me.tsbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefresh.Name = "tsbRefresh"
        Me.tsbRefresh.Size = New System.Drawing.Size(102, 59)
        Me.tsbRefresh.Text = "Обновить"
        Me.tsbRefresh.ToolTipText = "Обновить список форм"
        '
        'tsbDeleteAll
        '
        Me.tsbDeleteAll.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDeleteAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbDeleteAll.Image = CType(resources.GetObject("tsbDeleteAll.Image"), System.Drawing.Image)
        Me.tsbDeleteAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDeleteAll.Name = "tsbDeleteAll"
        Me.tsbDeleteAll.Size = New System.Drawing.Size(120, 59)
        Me.tsbDeleteAll.Text = "Удалить всё"
        '
        'tsbPush
        '
        Me.tsbPush.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbPush.Image = CType(resources.GetObject("tsbPush.Image"), System.Drawing.Image)
        Me.tsbPush.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbPush.Name = "tsbPush"
        Me.tsbPush.Size = New System.Drawing.Size(303, 59)
        Me.tsbPush.Text = "Принудительно обновить форму"
        Me.tsbPush.ToolTipText = "Принудительно обновить форму по выбранному пользователю"
        '
        'tsbToExcel
        '
        Me.tsbToExcel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbToExcel.Image = CType(resources.GetObject("tsbToExcel.Image"), System.Drawing.Image)
        Me.tsbToExcel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbToExcel.Name = "tsbToExcel"
        Me.tsbToExcel.Size = New System.Drawing.Size(152, 59)
        Me.tsbToExcel.Tag = ""
        Me.tsbToExcel.Text = "Открыть в Excel"
        Me.tsbToExcel.ToolTipText = "открыть в Excel"
        '
        'tsbDelete
        '
        Me.tsbDelete.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbDelete.Image = CType(resources.GetObject("tsbDelete.Image"), System.Drawing.Image)
        Me.tsbDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelete.Name = "tsbDelete"
        Me.tsbDelete.Size = New System.Drawing.Size(86, 59)
        Me.tsbDelete.Text = "Удалить"
        '
        'FormManagerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.scFormTracking)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FormManagerControl"
        Me.Size = New System.Drawing.Size(1108, 569)
        Me.scFormTracking.Panel1.ResumeLayout(False)
        CType(Me.scFormTracking, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scFormTracking.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvFormTracking, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents scFormTracking As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents dgvFormTracking As DataGridView
    Friend WithEvents tsbRefresh As ToolStripButton
    Friend WithEvents tsbPush As ToolStripButton
    Friend WithEvents tsbToExcel As ToolStripButton
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents cbForms As ComboBox
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FormName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UserPath As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkStartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkEndDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ErrorText As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsbDelete As ToolStripButton
    Friend WithEvents tsbDeleteAll As ToolStripButton
End Class
