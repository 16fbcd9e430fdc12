<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinksEditorControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LinksEditorControl))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tslCaprion = New System.Windows.Forms.ToolStripLabel()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tlpLinks = New System.Windows.Forms.TableLayoutPanel()
        Me.cbParentTable = New System.Windows.Forms.ComboBox()
        Me.cbChildTable = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.gbFields = New System.Windows.Forms.GroupBox()
        Me.tlpFields = New System.Windows.Forms.TableLayoutPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cbParentField = New System.Windows.Forms.ComboBox()
        Me.cbChildField = New System.Windows.Forms.ComboBox()
        Me.bAdd = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.dgvFields = New System.Windows.Forms.DataGridView()
        Me.colRarentField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChildField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDel = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        Me.tlpLinks.SuspendLayout()
        Me.gbFields.SuspendLayout()
        Me.tlpFields.SuspendLayout()
        CType(Me.dgvFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tslCaprion, Me.tsbCancel, Me.tsbSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(809, 50)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tslCaprion
        '
        Me.tslCaprion.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tslCaprion.Name = "tslCaprion"
        Me.tslCaprion.Size = New System.Drawing.Size(88, 47)
        Me.tslCaprion.Text = "tslCaprion"
        '
        'tsbCancel
        '
        Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCancel.Image = CType(resources.GetObject("tsbCancel.Image"), System.Drawing.Image)
        Me.tsbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Size = New System.Drawing.Size(53, 47)
        Me.tsbCancel.Text = "Отмена"
        '
        'tsbSave
        '
        Me.tsbSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(69, 47)
        Me.tsbSave.Text = "Сохранить"
        '
        'tlpLinks
        '
        Me.tlpLinks.ColumnCount = 2
        Me.tlpLinks.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpLinks.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpLinks.Controls.Add(Me.cbParentTable, 0, 1)
        Me.tlpLinks.Controls.Add(Me.cbChildTable, 1, 1)
        Me.tlpLinks.Controls.Add(Me.Label3, 0, 0)
        Me.tlpLinks.Controls.Add(Me.Label4, 1, 0)
        Me.tlpLinks.Controls.Add(Me.gbFields, 0, 2)
        Me.tlpLinks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpLinks.Location = New System.Drawing.Point(0, 50)
        Me.tlpLinks.Name = "tlpLinks"
        Me.tlpLinks.RowCount = 3
        Me.tlpLinks.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpLinks.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpLinks.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLinks.Size = New System.Drawing.Size(809, 440)
        Me.tlpLinks.TabIndex = 3
        '
        'cbParentTable
        '
        Me.cbParentTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbParentTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbParentTable.FormattingEnabled = True
        Me.cbParentTable.Location = New System.Drawing.Point(3, 30)
        Me.cbParentTable.Name = "cbParentTable"
        Me.cbParentTable.Size = New System.Drawing.Size(398, 21)
        Me.cbParentTable.TabIndex = 0
        '
        'cbChildTable
        '
        Me.cbChildTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbChildTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChildTable.FormattingEnabled = True
        Me.cbChildTable.Location = New System.Drawing.Point(407, 30)
        Me.cbChildTable.Name = "cbChildTable"
        Me.cbChildTable.Size = New System.Drawing.Size(399, 21)
        Me.cbChildTable.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(398, 27)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Родительская таблица:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(407, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(399, 27)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Дочерняя таблица:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'gbFields
        '
        Me.tlpLinks.SetColumnSpan(Me.gbFields, 2)
        Me.gbFields.Controls.Add(Me.tlpFields)
        Me.gbFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbFields.Location = New System.Drawing.Point(3, 57)
        Me.gbFields.Name = "gbFields"
        Me.gbFields.Size = New System.Drawing.Size(803, 380)
        Me.gbFields.TabIndex = 4
        Me.gbFields.TabStop = False
        Me.gbFields.Text = "Ключевые поля:"
        '
        'tlpFields
        '
        Me.tlpFields.ColumnCount = 2
        Me.tlpFields.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpFields.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpFields.Controls.Add(Me.Label5, 0, 0)
        Me.tlpFields.Controls.Add(Me.Label6, 1, 0)
        Me.tlpFields.Controls.Add(Me.cbParentField, 0, 1)
        Me.tlpFields.Controls.Add(Me.cbChildField, 1, 1)
        Me.tlpFields.Controls.Add(Me.bAdd, 1, 2)
        Me.tlpFields.Controls.Add(Me.Label7, 0, 3)
        Me.tlpFields.Controls.Add(Me.dgvFields, 0, 4)
        Me.tlpFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpFields.Location = New System.Drawing.Point(3, 16)
        Me.tlpFields.Name = "tlpFields"
        Me.tlpFields.RowCount = 5
        Me.tlpFields.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpFields.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpFields.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlpFields.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tlpFields.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpFields.Size = New System.Drawing.Size(797, 361)
        Me.tlpFields.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(392, 27)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Родительское поле:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(401, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(393, 27)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Дочернее поле:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cbParentField
        '
        Me.cbParentField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbParentField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbParentField.FormattingEnabled = True
        Me.cbParentField.Location = New System.Drawing.Point(3, 30)
        Me.cbParentField.Name = "cbParentField"
        Me.cbParentField.Size = New System.Drawing.Size(392, 21)
        Me.cbParentField.TabIndex = 2
        '
        'cbChildField
        '
        Me.cbChildField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbChildField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbChildField.FormattingEnabled = True
        Me.cbChildField.Location = New System.Drawing.Point(401, 30)
        Me.cbChildField.Name = "cbChildField"
        Me.cbChildField.Size = New System.Drawing.Size(393, 21)
        Me.cbChildField.TabIndex = 3
        '
        'bAdd
        '
        Me.bAdd.Dock = System.Windows.Forms.DockStyle.Right
        Me.bAdd.Location = New System.Drawing.Point(622, 57)
        Me.bAdd.Name = "bAdd"
        Me.bAdd.Size = New System.Drawing.Size(172, 31)
        Me.bAdd.TabIndex = 4
        Me.bAdd.Text = "Добавить связь"
        Me.bAdd.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(3, 91)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(392, 23)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Список связей:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'dgvFields
        '
        Me.dgvFields.AllowUserToAddRows = False
        Me.dgvFields.AllowUserToDeleteRows = False
        Me.dgvFields.AllowUserToOrderColumns = True
        Me.dgvFields.AllowUserToResizeRows = False
        Me.dgvFields.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvFields.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colRarentField, Me.colChildField, Me.colDel, Me.colId})
        Me.tlpFields.SetColumnSpan(Me.dgvFields, 2)
        Me.dgvFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFields.Location = New System.Drawing.Point(3, 117)
        Me.dgvFields.MultiSelect = False
        Me.dgvFields.Name = "dgvFields"
        Me.dgvFields.ReadOnly = True
        Me.dgvFields.RowHeadersVisible = False
        Me.dgvFields.Size = New System.Drawing.Size(791, 241)
        Me.dgvFields.TabIndex = 6
        '
        'colRarentField
        '
        Me.colRarentField.DataPropertyName = "ParentFieldName"
        Me.colRarentField.FillWeight = 134.7716!
        Me.colRarentField.HeaderText = "Родительское поле"
        Me.colRarentField.Name = "colRarentField"
        Me.colRarentField.ReadOnly = True
        '
        'colChildField
        '
        Me.colChildField.DataPropertyName = "ChildFieldName"
        Me.colChildField.FillWeight = 134.7716!
        Me.colChildField.HeaderText = "Дочернее поле"
        Me.colChildField.Name = "colChildField"
        Me.colChildField.ReadOnly = True
        '
        'colDel
        '
        Me.colDel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colDel.FillWeight = 20.0!
        Me.colDel.HeaderText = ""
        Me.colDel.Image = My.Resources.Images.DelField
        Me.colDel.MinimumWidth = 20
        Me.colDel.Name = "colDel"
        Me.colDel.ReadOnly = True
        Me.colDel.Width = 20
        '
        'colId
        '
        Me.colId.DataPropertyName = "Id"
        Me.colId.HeaderText = "Id"
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        '
        'LinksEditorControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.tlpLinks)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "LinksEditorControl"
        Me.Size = New System.Drawing.Size(809, 490)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tlpLinks.ResumeLayout(False)
        Me.tlpLinks.PerformLayout()
        Me.gbFields.ResumeLayout(False)
        Me.tlpFields.ResumeLayout(False)
        Me.tlpFields.PerformLayout()
        CType(Me.dgvFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tslCaprion As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tlpLinks As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cbParentTable As System.Windows.Forms.ComboBox
    Friend WithEvents cbChildTable As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents gbFields As System.Windows.Forms.GroupBox
    Friend WithEvents tlpFields As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cbParentField As System.Windows.Forms.ComboBox
    Friend WithEvents cbChildField As System.Windows.Forms.ComboBox
    Friend WithEvents bAdd As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dgvFields As System.Windows.Forms.DataGridView
    Friend WithEvents colRarentField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colChildField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDel As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
