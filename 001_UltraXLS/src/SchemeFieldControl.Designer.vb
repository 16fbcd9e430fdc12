<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchemeFieldControl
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
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvTableFieldList = New System.Windows.Forms.DataGridView()
        Me.colIsRef = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColTFId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTableId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColAlias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColType = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ColTypeSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColRO = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colRefTableId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRefFieldId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colLookupValueFieldId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRefLookupFieldId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgvSchemeFieldList = New System.Windows.Forms.DataGridView()
        Me.colIcon = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ColSFId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSchemeId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColFieldId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColColNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColHeader = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColFormula = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSFRo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIsExpandLevels = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colRefSchemaId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.bDelete = New System.Windows.Forms.Button()
        Me.bUpField = New System.Windows.Forms.Button()
        Me.bDownField = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.bAddField = New System.Windows.Forms.Button()
        Me.bFormula = New System.Windows.Forms.Button()
        Me.bSelectRefView = New System.Windows.Forms.Button()
        Me.tt = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvTableFieldList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSchemeFieldList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 198.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgvTableFieldList, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvSchemeFieldList, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.bDelete, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.bUpField, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.bDownField, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 8
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(740, 461)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'dgvTableFieldList
        '
        Me.dgvTableFieldList.AllowUserToAddRows = False
        Me.dgvTableFieldList.AllowUserToDeleteRows = False
        Me.dgvTableFieldList.AllowUserToOrderColumns = True
        Me.dgvTableFieldList.AllowUserToResizeRows = False
        Me.dgvTableFieldList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvTableFieldList.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvTableFieldList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTableFieldList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIsRef, Me.ColTFId, Me.ColTableId, Me.ColAlias, Me.ColField, Me.ColType, Me.ColTypeSize, Me.ColRO, Me.colRefTableId, Me.colRefFieldId, Me.colLookupValueFieldId, Me.colRefLookupFieldId})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvTableFieldList, 6)
        Me.dgvTableFieldList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTableFieldList.Location = New System.Drawing.Point(3, 25)
        Me.dgvTableFieldList.MultiSelect = False
        Me.dgvTableFieldList.Name = "dgvTableFieldList"
        Me.dgvTableFieldList.ReadOnly = True
        Me.dgvTableFieldList.RowHeadersVisible = False
        Me.dgvTableFieldList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTableFieldList.Size = New System.Drawing.Size(734, 136)
        Me.dgvTableFieldList.TabIndex = 0
        '
        'colIsRef
        '
        Me.colIsRef.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colIsRef.HeaderText = ""
        Me.colIsRef.Image = My.Resources.Images.CleanBackground
        Me.colIsRef.MinimumWidth = 19
        Me.colIsRef.Name = "colIsRef"
        Me.colIsRef.ReadOnly = True
        Me.colIsRef.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colIsRef.Width = 19
        '
        'ColTFId
        '
        Me.ColTFId.DataPropertyName = "Id"
        Me.ColTFId.HeaderText = "Id"
        Me.ColTFId.Name = "ColTFId"
        Me.ColTFId.ReadOnly = True
        Me.ColTFId.Visible = False
        '
        'ColTableId
        '
        Me.ColTableId.DataPropertyName = "TableId"
        Me.ColTableId.HeaderText = "TableId"
        Me.ColTableId.Name = "ColTableId"
        Me.ColTableId.ReadOnly = True
        Me.ColTableId.Visible = False
        '
        'ColAlias
        '
        Me.ColAlias.DataPropertyName = "AliasField"
        Me.ColAlias.HeaderText = "Название"
        Me.ColAlias.Name = "ColAlias"
        Me.ColAlias.ReadOnly = True
        '
        'ColField
        '
        Me.ColField.DataPropertyName = "Field"
        Me.ColField.HeaderText = "Поле"
        Me.ColField.Name = "ColField"
        Me.ColField.ReadOnly = True
        '
        'ColType
        '
        Me.ColType.DataPropertyName = "Type"
        Me.ColType.HeaderText = "Тип"
        Me.ColType.Name = "ColType"
        Me.ColType.ReadOnly = True
        Me.ColType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ColTypeSize
        '
        Me.ColTypeSize.DataPropertyName = "TypeSize"
        Me.ColTypeSize.HeaderText = "Размер поля"
        Me.ColTypeSize.Name = "ColTypeSize"
        Me.ColTypeSize.ReadOnly = True
        Me.ColTypeSize.Visible = False
        '
        'ColRO
        '
        Me.ColRO.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColRO.DataPropertyName = "Ro"
        Me.ColRO.HeaderText = "Читать"
        Me.ColRO.Name = "ColRO"
        Me.ColRO.ReadOnly = True
        Me.ColRO.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColRO.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColRO.Width = 68
        '
        'colRefTableId
        '
        Me.colRefTableId.DataPropertyName = "RefTableId"
        Me.colRefTableId.HeaderText = "RefTableId"
        Me.colRefTableId.Name = "colRefTableId"
        Me.colRefTableId.ReadOnly = True
        Me.colRefTableId.Visible = False
        '
        'colRefFieldId
        '
        Me.colRefFieldId.DataPropertyName = "RefFieldId"
        Me.colRefFieldId.HeaderText = "RefFieldId"
        Me.colRefFieldId.Name = "colRefFieldId"
        Me.colRefFieldId.ReadOnly = True
        Me.colRefFieldId.Visible = False
        '
        'colLookupValueFieldId
        '
        Me.colLookupValueFieldId.DataPropertyName = "LookupValueFieldId"
        Me.colLookupValueFieldId.HeaderText = "LookupValueFieldId"
        Me.colLookupValueFieldId.Name = "colLookupValueFieldId"
        Me.colLookupValueFieldId.ReadOnly = True
        Me.colLookupValueFieldId.Visible = False
        '
        'colRefLookupFieldId
        '
        Me.colRefLookupFieldId.DataPropertyName = "RefLookupFieldId"
        Me.colRefLookupFieldId.HeaderText = "RefLookupFieldId"
        Me.colRefLookupFieldId.Name = "colRefLookupFieldId"
        Me.colRefLookupFieldId.ReadOnly = True
        Me.colRefLookupFieldId.Visible = False
        '
        'dgvSchemeFieldList
        '
        Me.dgvSchemeFieldList.AllowUserToAddRows = False
        Me.dgvSchemeFieldList.AllowUserToDeleteRows = False
        Me.dgvSchemeFieldList.AllowUserToOrderColumns = True
        Me.dgvSchemeFieldList.AllowUserToResizeRows = False
        Me.dgvSchemeFieldList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSchemeFieldList.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvSchemeFieldList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSchemeFieldList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIcon, Me.ColSFId, Me.ColSchemeId, Me.ColFieldId, Me.ColColNo, Me.ColFieldName, Me.ColHeader, Me.ColFormula, Me.ColWidth, Me.ColSFRo, Me.colIsExpandLevels, Me.colRefSchemaId})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvSchemeFieldList, 5)
        Me.dgvSchemeFieldList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSchemeFieldList.Location = New System.Drawing.Point(34, 229)
        Me.dgvSchemeFieldList.MultiSelect = False
        Me.dgvSchemeFieldList.Name = "dgvSchemeFieldList"
        Me.dgvSchemeFieldList.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.dgvSchemeFieldList, 4)
        Me.dgvSchemeFieldList.Size = New System.Drawing.Size(703, 229)
        Me.dgvSchemeFieldList.TabIndex = 5
        '
        'colIcon
        '
        Me.colIcon.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colIcon.HeaderText = ""
        Me.colIcon.Image = My.Resources.Images.CleanBackground
        Me.colIcon.MinimumWidth = 19
        Me.colIcon.Name = "colIcon"
        Me.colIcon.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colIcon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.colIcon.Width = 19
        '
        'ColSFId
        '
        Me.ColSFId.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColSFId.DataPropertyName = "Id"
        Me.ColSFId.HeaderText = "Id"
        Me.ColSFId.Name = "ColSFId"
        Me.ColSFId.Visible = False
        '
        'ColSchemeId
        '
        Me.ColSchemeId.DataPropertyName = "SchemeId"
        Me.ColSchemeId.HeaderText = "SchemeId"
        Me.ColSchemeId.Name = "ColSchemeId"
        Me.ColSchemeId.Visible = False
        '
        'ColFieldId
        '
        Me.ColFieldId.DataPropertyName = "FieldId"
        Me.ColFieldId.HeaderText = "FieldId"
        Me.ColFieldId.Name = "ColFieldId"
        Me.ColFieldId.Visible = False
        '
        'ColColNo
        '
        Me.ColColNo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColColNo.DataPropertyName = "ColNo"
        Me.ColColNo.HeaderText = "№"
        Me.ColColNo.Name = "ColColNo"
        Me.ColColNo.Width = 43
        '
        'ColFieldName
        '
        Me.ColFieldName.DataPropertyName = "FieldName"
        Me.ColFieldName.HeaderText = "Поле"
        Me.ColFieldName.Name = "ColFieldName"
        '
        'ColHeader
        '
        Me.ColHeader.DataPropertyName = "Header"
        Me.ColHeader.HeaderText = "Заголовок"
        Me.ColHeader.Name = "ColHeader"
        '
        'ColFormula
        '
        Me.ColFormula.DataPropertyName = "Formula"
        Me.ColFormula.HeaderText = "Формула"
        Me.ColFormula.Name = "ColFormula"
        '
        'ColWidth
        '
        Me.ColWidth.DataPropertyName = "Width"
        Me.ColWidth.HeaderText = "Ширина"
        Me.ColWidth.Name = "ColWidth"
        '
        'ColSFRo
        '
        Me.ColSFRo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.ColSFRo.DataPropertyName = "Ro"
        Me.ColSFRo.HeaderText = "Читать"
        Me.ColSFRo.Name = "ColSFRo"
        Me.ColSFRo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColSFRo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ColSFRo.Width = 68
        '
        'colIsExpandLevels
        '
        Me.colIsExpandLevels.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colIsExpandLevels.DataPropertyName = "IsExpandLevels"
        Me.colIsExpandLevels.HeaderText = "Раскрывать уровни"
        Me.colIsExpandLevels.MinimumWidth = 120
        Me.colIsExpandLevels.Name = "colIsExpandLevels"
        Me.colIsExpandLevels.Width = 120
        '
        'colRefSchemaId
        '
        Me.colRefSchemaId.DataPropertyName = "RefSchemaId"
        Me.colRefSchemaId.HeaderText = "RefSchemaId"
        Me.colRefSchemaId.Name = "colRefSchemaId"
        Me.colRefSchemaId.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 6)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(734, 22)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Список полей таблицы:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label4, 5)
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(34, 199)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(703, 27)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Список полей представления:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'bDelete
        '
        Me.bDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bDelete.Enabled = False
        Me.bDelete.Image = My.Resources.Images.DelField
        Me.bDelete.Location = New System.Drawing.Point(3, 229)
        Me.bDelete.Name = "bDelete"
        Me.bDelete.Size = New System.Drawing.Size(25, 25)
        Me.bDelete.TabIndex = 11
        Me.bDelete.UseVisualStyleBackColor = True
        '
        'bUpField
        '
        Me.bUpField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bUpField.Enabled = False
        Me.bUpField.Image = My.Resources.Images.UpField
        Me.bUpField.Location = New System.Drawing.Point(3, 260)
        Me.bUpField.Name = "bUpField"
        Me.bUpField.Size = New System.Drawing.Size(25, 25)
        Me.bUpField.TabIndex = 12
        Me.bUpField.UseVisualStyleBackColor = True
        '
        'bDownField
        '
        Me.bDownField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bDownField.Enabled = False
        Me.bDownField.Image = My.Resources.Images.DownField
        Me.bDownField.Location = New System.Drawing.Point(3, 291)
        Me.bDownField.Name = "bDownField"
        Me.bDownField.Size = New System.Drawing.Size(25, 25)
        Me.bDownField.TabIndex = 13
        Me.bDownField.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel1.SetColumnSpan(Me.TableLayoutPanel2, 6)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.Controls.Add(Me.bAddField, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.bFormula, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.bSelectRefView, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 167)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(734, 29)
        Me.TableLayoutPanel2.TabIndex = 16
        '
        'bAddField
        '
        Me.bAddField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bAddField.Location = New System.Drawing.Point(3, 3)
        Me.bAddField.Name = "bAddField"
        Me.bAddField.Size = New System.Drawing.Size(238, 23)
        Me.bAddField.TabIndex = 4
        Me.bAddField.Text = "Добавить поле в представление"
        Me.bAddField.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bAddField.UseVisualStyleBackColor = True
        '
        'bFormula
        '
        Me.bFormula.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bFormula.Location = New System.Drawing.Point(247, 3)
        Me.bFormula.Name = "bFormula"
        Me.bFormula.Size = New System.Drawing.Size(238, 23)
        Me.bFormula.TabIndex = 5
        Me.bFormula.Text = "Конструктор формул"
        Me.bFormula.UseVisualStyleBackColor = True
        '
        'bSelectRefView
        '
        Me.bSelectRefView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bSelectRefView.Location = New System.Drawing.Point(491, 3)
        Me.bSelectRefView.Name = "bSelectRefView"
        Me.bSelectRefView.Size = New System.Drawing.Size(240, 23)
        Me.bSelectRefView.TabIndex = 6
        Me.bSelectRefView.Text = "Выбор справочного представления"
        Me.bSelectRefView.UseVisualStyleBackColor = True
        '
        'SchemeFieldControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SchemeFieldControl"
        Me.Size = New System.Drawing.Size(740, 461)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvTableFieldList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSchemeFieldList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents dgvTableFieldList As DataGridView
    Friend WithEvents dgvSchemeFieldList As DataGridView
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents bDelete As Button
    Friend WithEvents bUpField As Button
    Friend WithEvents bDownField As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents bAddField As Button
    Friend WithEvents bFormula As Button
    Friend WithEvents tt As ToolTip
    Friend WithEvents colIsRef As DataGridViewImageColumn
    Friend WithEvents ColTFId As DataGridViewTextBoxColumn
    Friend WithEvents ColTableId As DataGridViewTextBoxColumn
    Friend WithEvents ColAlias As DataGridViewTextBoxColumn
    Friend WithEvents ColField As DataGridViewTextBoxColumn
    Friend WithEvents ColType As DataGridViewComboBoxColumn
    Friend WithEvents ColTypeSize As DataGridViewTextBoxColumn
    Friend WithEvents ColRO As DataGridViewCheckBoxColumn
    Friend WithEvents colRefTableId As DataGridViewTextBoxColumn
    Friend WithEvents colRefFieldId As DataGridViewTextBoxColumn
    Friend WithEvents colLookupValueFieldId As DataGridViewTextBoxColumn
    Friend WithEvents colRefLookupFieldId As DataGridViewTextBoxColumn
    Friend WithEvents bSelectRefView As Button
    Friend WithEvents colIcon As DataGridViewImageColumn
    Friend WithEvents ColSFId As DataGridViewTextBoxColumn
    Friend WithEvents ColSchemeId As DataGridViewTextBoxColumn
    Friend WithEvents ColFieldId As DataGridViewTextBoxColumn
    Friend WithEvents ColColNo As DataGridViewTextBoxColumn
    Friend WithEvents ColFieldName As DataGridViewTextBoxColumn
    Friend WithEvents ColHeader As DataGridViewTextBoxColumn
    Friend WithEvents ColFormula As DataGridViewTextBoxColumn
    Friend WithEvents ColWidth As DataGridViewTextBoxColumn
    Friend WithEvents ColSFRo As DataGridViewCheckBoxColumn
    Friend WithEvents colIsExpandLevels As DataGridViewCheckBoxColumn
    Friend WithEvents colRefSchemaId As DataGridViewTextBoxColumn
End Class
