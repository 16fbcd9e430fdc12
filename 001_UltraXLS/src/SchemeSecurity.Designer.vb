<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchemeSecurity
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbUser = New System.Windows.Forms.RadioButton()
        Me.clbRoleUser = New System.Windows.Forms.CheckedListBox()
        Me.rbRole = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbAll = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbDelete = New System.Windows.Forms.CheckBox()
        Me.cbInsert = New System.Windows.Forms.CheckBox()
        Me.cbUpdate = New System.Windows.Forms.CheckBox()
        Me.cbSelect = New System.Windows.Forms.CheckBox()
        Me.bAddGrant = New System.Windows.Forms.Button()
        Me.dgvGrants = New System.Windows.Forms.DataGridView()
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIsRole = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIsUser = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIsSelect = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIsUpdate = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIsInsert = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIsDelete = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.bDelete = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.dgvGrants, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 222.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 186.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bAddGrant, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvGrants, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bDelete, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 133.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 95.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(726, 430)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBox1, 2)
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.TableLayoutPanel1.SetRowSpan(Me.GroupBox1, 2)
        Me.GroupBox1.Size = New System.Drawing.Size(247, 222)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Доступ:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.rbUser, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.clbRoleUser, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.rbRole, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.cbAll, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(241, 203)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'rbUser
        '
        Me.rbUser.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.rbUser, 2)
        Me.rbUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbUser.Location = New System.Drawing.Point(3, 3)
        Me.rbUser.Name = "rbUser"
        Me.rbUser.Size = New System.Drawing.Size(235, 21)
        Me.rbUser.TabIndex = 0
        Me.rbUser.Text = "Пользователи"
        Me.rbUser.UseVisualStyleBackColor = True
        '
        'clbRoleUser
        '
        Me.clbRoleUser.BackColor = System.Drawing.SystemColors.Window
        Me.TableLayoutPanel2.SetColumnSpan(Me.clbRoleUser, 2)
        Me.clbRoleUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.clbRoleUser.FormattingEnabled = True
        Me.clbRoleUser.Location = New System.Drawing.Point(3, 84)
        Me.clbRoleUser.Name = "clbRoleUser"
        Me.clbRoleUser.Size = New System.Drawing.Size(235, 116)
        Me.clbRoleUser.TabIndex = 1
        '
        'rbRole
        '
        Me.rbRole.AutoSize = True
        Me.rbRole.Checked = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.rbRole, 2)
        Me.rbRole.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbRole.Location = New System.Drawing.Point(3, 30)
        Me.rbRole.Name = "rbRole"
        Me.rbRole.Size = New System.Drawing.Size(235, 21)
        Me.rbRole.TabIndex = 1
        Me.rbRole.TabStop = True
        Me.rbRole.Text = "Роли"
        Me.rbRole.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(26, 54)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(212, 27)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Список:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cbAll
        '
        Me.cbAll.AutoSize = True
        Me.cbAll.CheckAlign = System.Drawing.ContentAlignment.BottomRight
        Me.cbAll.Checked = True
        Me.cbAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAll.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbAll.Location = New System.Drawing.Point(3, 57)
        Me.cbAll.Name = "cbAll"
        Me.cbAll.Size = New System.Drawing.Size(17, 21)
        Me.cbAll.TabIndex = 3
        Me.cbAll.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(256, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(180, 127)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Права:"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.cbDelete, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.cbInsert, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.cbUpdate, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cbSelect, 0, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 5
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(174, 108)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'cbDelete
        '
        Me.cbDelete.AutoSize = True
        Me.cbDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbDelete.Location = New System.Drawing.Point(3, 84)
        Me.cbDelete.Name = "cbDelete"
        Me.cbDelete.Size = New System.Drawing.Size(168, 21)
        Me.cbDelete.TabIndex = 3
        Me.cbDelete.Text = "Удаление"
        Me.cbDelete.UseVisualStyleBackColor = True
        '
        'cbInsert
        '
        Me.cbInsert.AutoSize = True
        Me.cbInsert.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbInsert.Location = New System.Drawing.Point(3, 57)
        Me.cbInsert.Name = "cbInsert"
        Me.cbInsert.Size = New System.Drawing.Size(168, 21)
        Me.cbInsert.TabIndex = 2
        Me.cbInsert.Text = "Добавление"
        Me.cbInsert.UseVisualStyleBackColor = True
        '
        'cbUpdate
        '
        Me.cbUpdate.AutoSize = True
        Me.cbUpdate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbUpdate.Location = New System.Drawing.Point(3, 30)
        Me.cbUpdate.Name = "cbUpdate"
        Me.cbUpdate.Size = New System.Drawing.Size(168, 21)
        Me.cbUpdate.TabIndex = 1
        Me.cbUpdate.Text = "Изменение"
        Me.cbUpdate.UseVisualStyleBackColor = True
        '
        'cbSelect
        '
        Me.cbSelect.AutoSize = True
        Me.cbSelect.Checked = True
        Me.cbSelect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbSelect.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbSelect.Location = New System.Drawing.Point(3, 3)
        Me.cbSelect.Name = "cbSelect"
        Me.cbSelect.Size = New System.Drawing.Size(168, 21)
        Me.cbSelect.TabIndex = 0
        Me.cbSelect.Text = "Чтение"
        Me.cbSelect.UseVisualStyleBackColor = True
        '
        'bAddGrant
        '
        Me.bAddGrant.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bAddGrant.Location = New System.Drawing.Point(256, 202)
        Me.bAddGrant.Name = "bAddGrant"
        Me.bAddGrant.Size = New System.Drawing.Size(180, 23)
        Me.bAddGrant.TabIndex = 2
        Me.bAddGrant.Text = "Добавить"
        Me.bAddGrant.UseVisualStyleBackColor = True
        '
        'dgvGrants
        '
        Me.dgvGrants.AllowUserToAddRows = False
        Me.dgvGrants.AllowUserToDeleteRows = False
        Me.dgvGrants.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvGrants.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvGrants.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvGrants.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colName, Me.colIsRole, Me.colIsUser, Me.colIsSelect, Me.colIsUpdate, Me.colIsInsert, Me.colIsDelete})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvGrants, 3)
        Me.dgvGrants.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvGrants.Location = New System.Drawing.Point(34, 231)
        Me.dgvGrants.MultiSelect = False
        Me.dgvGrants.Name = "dgvGrants"
        Me.dgvGrants.ReadOnly = True
        Me.dgvGrants.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.dgvGrants, 2)
        Me.dgvGrants.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvGrants.Size = New System.Drawing.Size(689, 196)
        Me.dgvGrants.TabIndex = 3
        '
        'colName
        '
        Me.colName.DataPropertyName = "Name"
        Me.colName.HeaderText = "Имя"
        Me.colName.Name = "colName"
        Me.colName.ReadOnly = True
        '
        'colIsRole
        '
        Me.colIsRole.DataPropertyName = "IsRole"
        Me.colIsRole.HeaderText = "Роль"
        Me.colIsRole.Name = "colIsRole"
        Me.colIsRole.ReadOnly = True
        '
        'colIsUser
        '
        Me.colIsUser.DataPropertyName = "IsUser"
        Me.colIsUser.HeaderText = "Пользователь"
        Me.colIsUser.Name = "colIsUser"
        Me.colIsUser.ReadOnly = True
        '
        'colIsSelect
        '
        Me.colIsSelect.DataPropertyName = "IsSelect"
        Me.colIsSelect.HeaderText = "Чтение"
        Me.colIsSelect.Name = "colIsSelect"
        Me.colIsSelect.ReadOnly = True
        '
        'colIsUpdate
        '
        Me.colIsUpdate.DataPropertyName = "IsUpdate"
        Me.colIsUpdate.HeaderText = "Изменение"
        Me.colIsUpdate.Name = "colIsUpdate"
        Me.colIsUpdate.ReadOnly = True
        '
        'colIsInsert
        '
        Me.colIsInsert.DataPropertyName = "IsInsert"
        Me.colIsInsert.HeaderText = "Добавление"
        Me.colIsInsert.Name = "colIsInsert"
        Me.colIsInsert.ReadOnly = True
        '
        'colIsDelete
        '
        Me.colIsDelete.DataPropertyName = "IsDelete"
        Me.colIsDelete.HeaderText = "Удаление"
        Me.colIsDelete.Name = "colIsDelete"
        Me.colIsDelete.ReadOnly = True
        '
        'bDelete
        '
        Me.bDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bDelete.Image = My.Resources.Images.DelField
        Me.bDelete.Location = New System.Drawing.Point(3, 231)
        Me.bDelete.Name = "bDelete"
        Me.bDelete.Size = New System.Drawing.Size(25, 25)
        Me.bDelete.TabIndex = 4
        Me.bDelete.UseVisualStyleBackColor = True
        '
        'SchemeSecurity
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SchemeSecurity"
        Me.Size = New System.Drawing.Size(726, 430)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.dgvGrants, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbUser As System.Windows.Forms.RadioButton
    Friend WithEvents clbRoleUser As System.Windows.Forms.CheckedListBox
    Friend WithEvents rbRole As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbAll As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cbDelete As System.Windows.Forms.CheckBox
    Friend WithEvents cbInsert As System.Windows.Forms.CheckBox
    Friend WithEvents cbUpdate As System.Windows.Forms.CheckBox
    Friend WithEvents cbSelect As System.Windows.Forms.CheckBox
    Friend WithEvents bAddGrant As System.Windows.Forms.Button
    Friend WithEvents dgvGrants As System.Windows.Forms.DataGridView
    Friend WithEvents bDelete As System.Windows.Forms.Button
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIsRole As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colIsUser As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colIsSelect As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colIsUpdate As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colIsInsert As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colIsDelete As System.Windows.Forms.DataGridViewCheckBoxColumn

End Class
