<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResourceManagerOld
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResourceManagerOld))
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.gbResourceFilter = New System.Windows.Forms.GroupBox()
		Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.cbProjects = New System.Windows.Forms.ComboBox()
		Me.cbResourceType = New System.Windows.Forms.ComboBox()
		Me.dgvPullRes = New System.Windows.Forms.DataGridView()
		Me.colPId = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colPUid = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colPProjectId = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colPProjectName = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colPName = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colPTypeId = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colPTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.dgvCurrentRes = New System.Windows.Forms.DataGridView()
		Me.colCId = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colCTypeId = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colCUid = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colCProjectId = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colCName = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.colCTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
		Me.bAddRes = New System.Windows.Forms.Button()
		Me.bDelRes = New System.Windows.Forms.Button()
		Me.ts = New System.Windows.Forms.ToolStrip()
		Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
		Me.tsbSave = New System.Windows.Forms.ToolStripButton()
		Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
		Me.TableLayoutPanel1.SuspendLayout()
		Me.gbResourceFilter.SuspendLayout()
		Me.TableLayoutPanel2.SuspendLayout()
		CType(Me.dgvPullRes, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.dgvCurrentRes, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TableLayoutPanel3.SuspendLayout()
		Me.ts.SuspendLayout()
		Me.SuspendLayout()
		'
		'TableLayoutPanel1
		'
		Me.TableLayoutPanel1.ColumnCount = 3
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 62.0!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.gbResourceFilter, 0, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.dgvPullRes, 0, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.dgvCurrentRes, 2, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.Label1, 2, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 1, 2)
		Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 62)
		Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		Me.TableLayoutPanel1.RowCount = 3
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 101.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
		Me.TableLayoutPanel1.Size = New System.Drawing.Size(1319, 647)
		Me.TableLayoutPanel1.TabIndex = 0
		'
		'Label2
		'
		Me.Label2.AutoSize = True
		Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Label2.Location = New System.Drawing.Point(4, 101)
		Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(620, 34)
		Me.Label2.TabIndex = 1
		Me.Label2.Text = "Пул ресурсов:"
		Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'gbResourceFilter
		'
		Me.gbResourceFilter.Controls.Add(Me.TableLayoutPanel2)
		Me.gbResourceFilter.Dock = System.Windows.Forms.DockStyle.Fill
		Me.gbResourceFilter.Location = New System.Drawing.Point(4, 4)
		Me.gbResourceFilter.Margin = New System.Windows.Forms.Padding(4)
		Me.gbResourceFilter.Name = "gbResourceFilter"
		Me.gbResourceFilter.Padding = New System.Windows.Forms.Padding(4)
		Me.gbResourceFilter.Size = New System.Drawing.Size(620, 93)
		Me.gbResourceFilter.TabIndex = 2
		Me.gbResourceFilter.TabStop = False
		Me.gbResourceFilter.Text = "Фильтр:"
		'
		'TableLayoutPanel2
		'
		Me.TableLayoutPanel2.ColumnCount = 2
		Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
		Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 0)
		Me.TableLayoutPanel2.Controls.Add(Me.Label4, 1, 0)
		Me.TableLayoutPanel2.Controls.Add(Me.cbProjects, 0, 1)
		Me.TableLayoutPanel2.Controls.Add(Me.cbResourceType, 1, 1)
		Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TableLayoutPanel2.Location = New System.Drawing.Point(4, 19)
		Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(4)
		Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
		Me.TableLayoutPanel2.RowCount = 3
		Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
		Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
		Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
		Me.TableLayoutPanel2.Size = New System.Drawing.Size(612, 70)
		Me.TableLayoutPanel2.TabIndex = 0
		'
		'Label3
		'
		Me.Label3.AutoSize = True
		Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Label3.Location = New System.Drawing.Point(4, 0)
		Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(298, 34)
		Me.Label3.TabIndex = 2
		Me.Label3.Text = "Проект:"
		Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'Label4
		'
		Me.Label4.AutoSize = True
		Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Label4.Location = New System.Drawing.Point(310, 0)
		Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label4.Name = "Label4"
		Me.Label4.Size = New System.Drawing.Size(298, 34)
		Me.Label4.TabIndex = 3
		Me.Label4.Text = "Тип ресурса:"
		Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'cbProjects
		'
		Me.cbProjects.DisplayMember = "Name"
		Me.cbProjects.Dock = System.Windows.Forms.DockStyle.Fill
		Me.cbProjects.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbProjects.FormattingEnabled = True
		Me.cbProjects.Location = New System.Drawing.Point(4, 38)
		Me.cbProjects.Margin = New System.Windows.Forms.Padding(4)
		Me.cbProjects.Name = "cbProjects"
		Me.cbProjects.Size = New System.Drawing.Size(298, 24)
		Me.cbProjects.TabIndex = 5
		Me.cbProjects.ValueMember = "Id"
		'
		'cbResourceType
		'
		Me.cbResourceType.DisplayMember = "Name"
		Me.cbResourceType.Dock = System.Windows.Forms.DockStyle.Fill
		Me.cbResourceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.cbResourceType.FormattingEnabled = True
		Me.cbResourceType.Location = New System.Drawing.Point(310, 38)
		Me.cbResourceType.Margin = New System.Windows.Forms.Padding(4)
		Me.cbResourceType.Name = "cbResourceType"
		Me.cbResourceType.Size = New System.Drawing.Size(298, 24)
		Me.cbResourceType.TabIndex = 6
		Me.cbResourceType.ValueMember = "Id"
		'
		'dgvPullRes
		'
		Me.dgvPullRes.AllowUserToAddRows = False
		Me.dgvPullRes.AllowUserToDeleteRows = False
		Me.dgvPullRes.AllowUserToOrderColumns = True
		Me.dgvPullRes.AllowUserToResizeRows = False
		Me.dgvPullRes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.dgvPullRes.BackgroundColor = System.Drawing.SystemColors.Window
		Me.dgvPullRes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dgvPullRes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPId, Me.colPUid, Me.colPProjectId, Me.colPProjectName, Me.colPName, Me.colPTypeId, Me.colPTypeName})
		Me.dgvPullRes.Dock = System.Windows.Forms.DockStyle.Fill
		Me.dgvPullRes.Location = New System.Drawing.Point(4, 139)
		Me.dgvPullRes.Margin = New System.Windows.Forms.Padding(4)
		Me.dgvPullRes.MultiSelect = False
		Me.dgvPullRes.Name = "dgvPullRes"
		Me.dgvPullRes.ReadOnly = True
		Me.dgvPullRes.RowHeadersVisible = False
		Me.dgvPullRes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.dgvPullRes.Size = New System.Drawing.Size(620, 504)
		Me.dgvPullRes.TabIndex = 3
		'
		'colPId
		'
		Me.colPId.DataPropertyName = "Id"
		Me.colPId.HeaderText = "Id"
		Me.colPId.Name = "colPId"
		Me.colPId.ReadOnly = True
		Me.colPId.Visible = False
		'
		'colPUid
		'
		Me.colPUid.DataPropertyName = "Uid"
		Me.colPUid.HeaderText = "Uid"
		Me.colPUid.Name = "colPUid"
		Me.colPUid.ReadOnly = True
		Me.colPUid.Visible = False
		'
		'colPProjectId
		'
		Me.colPProjectId.DataPropertyName = "ProjectId"
		Me.colPProjectId.HeaderText = "ProjectId"
		Me.colPProjectId.Name = "colPProjectId"
		Me.colPProjectId.ReadOnly = True
		Me.colPProjectId.Visible = False
		'
		'colPProjectName
		'
		Me.colPProjectName.DataPropertyName = "ProjectName"
		Me.colPProjectName.HeaderText = "Проект"
		Me.colPProjectName.Name = "colPProjectName"
		Me.colPProjectName.ReadOnly = True
		'
		'colPName
		'
		Me.colPName.DataPropertyName = "Name"
		Me.colPName.HeaderText = "Название ресурса"
		Me.colPName.Name = "colPName"
		Me.colPName.ReadOnly = True
		'
		'colPTypeId
		'
		Me.colPTypeId.DataPropertyName = "TypeId"
		Me.colPTypeId.HeaderText = "TypeId"
		Me.colPTypeId.Name = "colPTypeId"
		Me.colPTypeId.ReadOnly = True
		Me.colPTypeId.Visible = False
		'
		'colPTypeName
		'
		Me.colPTypeName.DataPropertyName = "TypeName"
		Me.colPTypeName.HeaderText = "Тип ресурса"
		Me.colPTypeName.Name = "colPTypeName"
		Me.colPTypeName.ReadOnly = True
		'
		'dgvCurrentRes
		'
		Me.dgvCurrentRes.AllowUserToAddRows = False
		Me.dgvCurrentRes.AllowUserToDeleteRows = False
		Me.dgvCurrentRes.AllowUserToOrderColumns = True
		Me.dgvCurrentRes.AllowUserToResizeRows = False
		Me.dgvCurrentRes.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.dgvCurrentRes.BackgroundColor = System.Drawing.SystemColors.Window
		Me.dgvCurrentRes.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.dgvCurrentRes.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCId, Me.colCTypeId, Me.colCUid, Me.colCProjectId, Me.colCName, Me.colCTypeName})
		Me.dgvCurrentRes.Dock = System.Windows.Forms.DockStyle.Fill
		Me.dgvCurrentRes.Location = New System.Drawing.Point(694, 139)
		Me.dgvCurrentRes.Margin = New System.Windows.Forms.Padding(4)
		Me.dgvCurrentRes.MultiSelect = False
		Me.dgvCurrentRes.Name = "dgvCurrentRes"
		Me.dgvCurrentRes.ReadOnly = True
		Me.dgvCurrentRes.RowHeadersVisible = False
		Me.dgvCurrentRes.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
		Me.dgvCurrentRes.Size = New System.Drawing.Size(621, 504)
		Me.dgvCurrentRes.TabIndex = 4
		'
		'colCId
		'
		Me.colCId.DataPropertyName = "Id"
		Me.colCId.HeaderText = "Id"
		Me.colCId.Name = "colCId"
		Me.colCId.ReadOnly = True
		Me.colCId.Visible = False
		'
		'colCTypeId
		'
		Me.colCTypeId.DataPropertyName = "TypeId"
		Me.colCTypeId.HeaderText = "TypeId"
		Me.colCTypeId.Name = "colCTypeId"
		Me.colCTypeId.ReadOnly = True
		Me.colCTypeId.Visible = False
		'
		'colCUid
		'
		Me.colCUid.DataPropertyName = "Uid"
		Me.colCUid.HeaderText = "Uid"
		Me.colCUid.Name = "colCUid"
		Me.colCUid.ReadOnly = True
		Me.colCUid.Visible = False
		'
		'colCProjectId
		'
		Me.colCProjectId.DataPropertyName = "ProjectId"
		Me.colCProjectId.HeaderText = "ProjectId"
		Me.colCProjectId.Name = "colCProjectId"
		Me.colCProjectId.ReadOnly = True
		Me.colCProjectId.Visible = False
		'
		'colCName
		'
		Me.colCName.DataPropertyName = "Name"
		Me.colCName.HeaderText = "Название ресурса"
		Me.colCName.Name = "colCName"
		Me.colCName.ReadOnly = True
		'
		'colCTypeName
		'
		Me.colCTypeName.DataPropertyName = "TypeName"
		Me.colCTypeName.HeaderText = "Тип ресурса"
		Me.colCTypeName.Name = "colCTypeName"
		Me.colCTypeName.ReadOnly = True
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.Label1.Location = New System.Drawing.Point(694, 101)
		Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(621, 34)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Ресурсы текущего проекта:"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
		'
		'TableLayoutPanel3
		'
		Me.TableLayoutPanel3.ColumnCount = 1
		Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
		Me.TableLayoutPanel3.Controls.Add(Me.bAddRes, 0, 1)
		Me.TableLayoutPanel3.Controls.Add(Me.bDelRes, 0, 2)
		Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.TableLayoutPanel3.Location = New System.Drawing.Point(632, 139)
		Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(4)
		Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
		Me.TableLayoutPanel3.RowCount = 4
		Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
		Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 52.0!))
		Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
		Me.TableLayoutPanel3.Size = New System.Drawing.Size(54, 504)
		Me.TableLayoutPanel3.TabIndex = 5
		'
		'bAddRes
		'
		Me.bAddRes.Dock = System.Windows.Forms.DockStyle.Fill
		Me.bAddRes.Image = My.Resources.Resources.AddRes
		Me.bAddRes.Location = New System.Drawing.Point(4, 204)
		Me.bAddRes.Margin = New System.Windows.Forms.Padding(4)
		Me.bAddRes.Name = "bAddRes"
		Me.bAddRes.Size = New System.Drawing.Size(46, 44)
		Me.bAddRes.TabIndex = 0
		Me.bAddRes.UseVisualStyleBackColor = True
		'
		'bDelRes
		'
		Me.bDelRes.Dock = System.Windows.Forms.DockStyle.Fill
		Me.bDelRes.Image = My.Resources.Resources.DelRes
		Me.bDelRes.Location = New System.Drawing.Point(4, 256)
		Me.bDelRes.Margin = New System.Windows.Forms.Padding(4)
		Me.bDelRes.Name = "bDelRes"
		Me.bDelRes.Size = New System.Drawing.Size(46, 44)
		Me.bDelRes.TabIndex = 1
		Me.bDelRes.UseVisualStyleBackColor = True
		'
		'ts
		'
		Me.ts.AutoSize = False
		Me.ts.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
		Me.ts.ImageScalingSize = New System.Drawing.Size(20, 20)
		Me.ts.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.tsbSave})
		Me.ts.Location = New System.Drawing.Point(0, 0)
		Me.ts.Name = "ts"
		Me.ts.Size = New System.Drawing.Size(1319, 62)
		Me.ts.TabIndex = 2
		Me.ts.Text = "ToolStrip1"
		'
		'tsbCancel
		'
		Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
		Me.tsbCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.tsbCancel.Image = CType(resources.GetObject("tsbCancel.Image"), System.Drawing.Image)
		Me.tsbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbCancel.Name = "tsbCancel"
		Me.tsbCancel.Size = New System.Drawing.Size(82, 59)
		Me.tsbCancel.Text = "Отмена"
		'
		'tsbSave
		'
		Me.tsbSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
		Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
		Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
		Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
		Me.tsbSave.Name = "tsbSave"
		Me.tsbSave.Size = New System.Drawing.Size(109, 59)
		Me.tsbSave.Text = "Сохранить"
		'
		'DataGridViewImageColumn1
		'
		Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
		'
		'ResourceManagerOld
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.ClientSize = New System.Drawing.Size(1319, 709)
		Me.Controls.Add(Me.TableLayoutPanel1)
		Me.Controls.Add(Me.ts)
		Me.Margin = New System.Windows.Forms.Padding(4)
		Me.Name = "ResourceManagerOld"
		Me.ShowIcon = False
		Me.Text = "Менеджер ресурсов"
		Me.TableLayoutPanel1.ResumeLayout(False)
		Me.TableLayoutPanel1.PerformLayout()
		Me.gbResourceFilter.ResumeLayout(False)
		Me.TableLayoutPanel2.ResumeLayout(False)
		Me.TableLayoutPanel2.PerformLayout()
		CType(Me.dgvPullRes, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.dgvCurrentRes, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TableLayoutPanel3.ResumeLayout(False)
		Me.ts.ResumeLayout(False)
		Me.ts.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
	Friend WithEvents ts As ToolStrip
	Friend WithEvents tsbCancel As ToolStripButton
	Friend WithEvents tsbSave As ToolStripButton
	Friend WithEvents Label1 As Label
	Friend WithEvents Label2 As Label
	Friend WithEvents gbResourceFilter As GroupBox
	Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
	Friend WithEvents Label3 As Label
	Friend WithEvents Label4 As Label
	Friend WithEvents cbProjects As ComboBox
	Friend WithEvents cbResourceType As ComboBox
	Friend WithEvents dgvPullRes As DataGridView
	Friend WithEvents dgvCurrentRes As DataGridView
	Friend WithEvents colPId As DataGridViewTextBoxColumn
	Friend WithEvents colPUid As DataGridViewTextBoxColumn
	Friend WithEvents colPProjectId As DataGridViewTextBoxColumn
	Friend WithEvents colPProjectName As DataGridViewTextBoxColumn
	Friend WithEvents colPName As DataGridViewTextBoxColumn
	Friend WithEvents colPTypeId As DataGridViewTextBoxColumn
	Friend WithEvents colPTypeName As DataGridViewTextBoxColumn
	Friend WithEvents DataGridViewImageColumn1 As DataGridViewImageColumn
	Friend WithEvents colCId As DataGridViewTextBoxColumn
	Friend WithEvents colCTypeId As DataGridViewTextBoxColumn
	Friend WithEvents colCUid As DataGridViewTextBoxColumn
	Friend WithEvents colCProjectId As DataGridViewTextBoxColumn
	Friend WithEvents colCName As DataGridViewTextBoxColumn
	Friend WithEvents colCTypeName As DataGridViewTextBoxColumn
	Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
	Friend WithEvents bAddRes As Button
	Friend WithEvents bDelRes As Button
End Class
