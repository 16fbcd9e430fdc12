<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableEditorControl
    Inherits System.Windows.Forms.UserControl

    'Пользовательский элемент управления (UserControl) переопределяет метод Dispose для очистки списка компонентов.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TableEditorControl))
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.tbAliasTable = New System.Windows.Forms.TextBox()
        Me.tbViewName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.dgvTableFieldList = New System.Windows.Forms.DataGridView()
        Me.colTableFieldId = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colTFTableId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIcon = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colIsKeyField = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIsResField = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIsResponsField = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colTFAliasField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTFField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTFType = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.colTFTypeSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTFRo = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colRefTableId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colRefFieldId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.bAdd = New System.Windows.Forms.Button()
        Me.bSetKey = New System.Windows.Forms.Button()
        Me.bDel = New System.Windows.Forms.Button()
        Me.lSeparator = New System.Windows.Forms.Label()
        Me.cbParentChild = New System.Windows.Forms.CheckBox()
        Me.tbOutlineCode = New System.Windows.Forms.TextBox()
        Me.bSetResourceField = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbTableType = New System.Windows.Forms.ComboBox()
        Me.bSetResponsibleField = New System.Windows.Forms.Button()
        Me.bSetReference = New System.Windows.Forms.Button()
        Me.dvType = New System.Data.DataView()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.DataGridViewImageColumn2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.tt = New System.Windows.Forms.ToolTip(Me.components)
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.tsbTimeScale = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tslControlCaption = New System.Windows.Forms.ToolStripLabel()
        Me.tlp.SuspendLayout()
        CType(Me.dgvTableFieldList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvType, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlp
        '
        Me.tlp.ColumnCount = 9
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 91.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 78.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.tlp.Controls.Add(Me.tbAliasTable, 2, 0)
        Me.tlp.Controls.Add(Me.tbViewName, 2, 1)
        Me.tlp.Controls.Add(Me.Label1, 0, 0)
        Me.tlp.Controls.Add(Me.Label2, 0, 1)
        Me.tlp.Controls.Add(Me.dgvTableFieldList, 1, 5)
        Me.tlp.Controls.Add(Me.Label5, 1, 4)
        Me.tlp.Controls.Add(Me.bAdd, 0, 5)
        Me.tlp.Controls.Add(Me.bSetKey, 0, 7)
        Me.tlp.Controls.Add(Me.bDel, 0, 6)
        Me.tlp.Controls.Add(Me.lSeparator, 4, 3)
        Me.tlp.Controls.Add(Me.cbParentChild, 2, 3)
        Me.tlp.Controls.Add(Me.tbOutlineCode, 5, 3)
        Me.tlp.Controls.Add(Me.bSetResourceField, 0, 8)
        Me.tlp.Controls.Add(Me.Label3, 0, 2)
        Me.tlp.Controls.Add(Me.cbTableType, 2, 2)
        Me.tlp.Controls.Add(Me.bSetResponsibleField, 0, 9)
        Me.tlp.Controls.Add(Me.bSetReference, 0, 10)
        Me.tlp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp.Location = New System.Drawing.Point(0, 50)
        Me.tlp.Name = "tlp"
        Me.tlp.RowCount = 12
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.Size = New System.Drawing.Size(763, 507)
        Me.tlp.TabIndex = 0
        '
        'tbAliasTable
        '
        Me.tlp.SetColumnSpan(Me.tbAliasTable, 7)
        Me.tbAliasTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbAliasTable.Location = New System.Drawing.Point(102, 3)
        Me.tbAliasTable.Name = "tbAliasTable"
        Me.tbAliasTable.Size = New System.Drawing.Size(658, 20)
        Me.tbAliasTable.TabIndex = 1
        Me.tbAliasTable.Text = "Новая таблица"
        '
        'tbViewName
        '
        Me.tlp.SetColumnSpan(Me.tbViewName, 7)
        Me.tbViewName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbViewName.Location = New System.Drawing.Point(102, 30)
        Me.tbViewName.Name = "tbViewName"
        Me.tbViewName.Size = New System.Drawing.Size(658, 20)
        Me.tbViewName.TabIndex = 4
        Me.tbViewName.Text = "NewTable"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.tlp.SetColumnSpan(Me.Label1, 2)
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Название:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.tlp.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 27)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Системное имя:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.dgvTableFieldList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colTableFieldId, Me.colTFTableId, Me.colIcon, Me.colIsKeyField, Me.colIsResField, Me.colIsResponsField, Me.colTFAliasField, Me.colTFField, Me.colTFType, Me.colTFTypeSize, Me.colTFRo, Me.colRefTableId, Me.colRefFieldId})
        Me.tlp.SetColumnSpan(Me.dgvTableFieldList, 8)
        Me.dgvTableFieldList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTableFieldList.Location = New System.Drawing.Point(34, 138)
        Me.dgvTableFieldList.Name = "dgvTableFieldList"
        Me.dgvTableFieldList.RowHeadersVisible = False
        Me.tlp.SetRowSpan(Me.dgvTableFieldList, 7)
        Me.dgvTableFieldList.Size = New System.Drawing.Size(726, 366)
        Me.dgvTableFieldList.TabIndex = 9
        '
        'colTableFieldId
        '
        Me.colTableFieldId.DataPropertyName = "Id"
        Me.colTableFieldId.HeaderText = "Id"
        Me.colTableFieldId.Name = "colTableFieldId"
        Me.colTableFieldId.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colTableFieldId.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.colTableFieldId.Visible = False
        '
        'colTFTableId
        '
        Me.colTFTableId.DataPropertyName = "TableId"
        Me.colTFTableId.HeaderText = "TableId"
        Me.colTFTableId.Name = "colTFTableId"
        Me.colTFTableId.Visible = False
        '
        'colIcon
        '
        Me.colIcon.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colIcon.HeaderText = ""
        Me.colIcon.Image = My.Resources.Images.CleanBackground
        Me.colIcon.Name = "colIcon"
        Me.colIcon.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colIcon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.colIcon.Width = 19
        '
        'colIsKeyField
        '
        Me.colIsKeyField.HeaderText = "IsKeyField"
        Me.colIsKeyField.Name = "colIsKeyField"
        Me.colIsKeyField.Visible = False
        '
        'colIsResField
        '
        Me.colIsResField.HeaderText = "IsResField"
        Me.colIsResField.Name = "colIsResField"
        Me.colIsResField.Visible = False
        '
        'colIsResponsField
        '
        Me.colIsResponsField.HeaderText = "IsResponsField"
        Me.colIsResponsField.Name = "colIsResponsField"
        Me.colIsResponsField.Visible = False
        '
        'colTFAliasField
        '
        Me.colTFAliasField.DataPropertyName = "AliasField"
        Me.colTFAliasField.HeaderText = "Название"
        Me.colTFAliasField.Name = "colTFAliasField"
        '
        'colTFField
        '
        Me.colTFField.DataPropertyName = "Field"
        Me.colTFField.HeaderText = "Поле"
        Me.colTFField.Name = "colTFField"
        '
        'colTFType
        '
        Me.colTFType.DataPropertyName = "Type"
        Me.colTFType.HeaderText = "Тип"
        Me.colTFType.Name = "colTFType"
        Me.colTFType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colTFType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colTFTypeSize
        '
        Me.colTFTypeSize.DataPropertyName = "TypeSize"
        Me.colTFTypeSize.HeaderText = "Размер поля"
        Me.colTFTypeSize.Name = "colTFTypeSize"
        Me.colTFTypeSize.Visible = False
        '
        'colTFRo
        '
        Me.colTFRo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colTFRo.DataPropertyName = "Ro"
        Me.colTFRo.HeaderText = "Читать"
        Me.colTFRo.Name = "colTFRo"
        Me.colTFRo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colTFRo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.colTFRo.Width = 68
        '
        'colRefTableId
        '
        Me.colRefTableId.DataPropertyName = "RefTableId"
        Me.colRefTableId.HeaderText = "RefTableId"
        Me.colRefTableId.Name = "colRefTableId"
        Me.colRefTableId.Visible = False
        '
        'colRefFieldId
        '
        Me.colRefFieldId.DataPropertyName = "RefFieldId"
        Me.colRefFieldId.HeaderText = "RefFieldId"
        Me.colRefFieldId.Name = "colRefFieldId"
        Me.colRefFieldId.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.tlp.SetColumnSpan(Me.Label5, 2)
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(34, 108)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(171, 27)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Поля таблицы:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'bAdd
        '
        Me.bAdd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bAdd.Image = My.Resources.Images.AddField
        Me.bAdd.Location = New System.Drawing.Point(3, 138)
        Me.bAdd.Name = "bAdd"
        Me.bAdd.Size = New System.Drawing.Size(25, 29)
        Me.bAdd.TabIndex = 13
        Me.bAdd.UseVisualStyleBackColor = True
        '
        'bSetKey
        '
        Me.bSetKey.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bSetKey.Image = My.Resources.Images.KeyField
        Me.bSetKey.Location = New System.Drawing.Point(3, 204)
        Me.bSetKey.Name = "bSetKey"
        Me.bSetKey.Size = New System.Drawing.Size(25, 25)
        Me.bSetKey.TabIndex = 15
        Me.bSetKey.UseVisualStyleBackColor = True
        '
        'bDel
        '
        Me.bDel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bDel.Image = My.Resources.Images.DelField
        Me.bDel.Location = New System.Drawing.Point(3, 173)
        Me.bDel.Name = "bDel"
        Me.bDel.Size = New System.Drawing.Size(25, 25)
        Me.bDel.TabIndex = 14
        Me.bDel.UseVisualStyleBackColor = True
        '
        'lSeparator
        '
        Me.lSeparator.AutoSize = True
        Me.lSeparator.Dock = System.Windows.Forms.DockStyle.Right
        Me.lSeparator.Location = New System.Drawing.Point(334, 81)
        Me.lSeparator.Name = "lSeparator"
        Me.lSeparator.Size = New System.Drawing.Size(76, 27)
        Me.lSeparator.TabIndex = 17
        Me.lSeparator.Text = "Разделитель:"
        Me.lSeparator.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lSeparator.Visible = False
        '
        'cbParentChild
        '
        Me.cbParentChild.AutoSize = True
        Me.tlp.SetColumnSpan(Me.cbParentChild, 2)
        Me.cbParentChild.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbParentChild.Location = New System.Drawing.Point(102, 84)
        Me.cbParentChild.Name = "cbParentChild"
        Me.cbParentChild.Size = New System.Drawing.Size(222, 21)
        Me.cbParentChild.TabIndex = 18
        Me.cbParentChild.Text = "Включить группировку Parent-Child"
        Me.cbParentChild.UseVisualStyleBackColor = True
        '
        'tbOutlineCode
        '
        Me.tbOutlineCode.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbOutlineCode.Enabled = False
        Me.tbOutlineCode.Location = New System.Drawing.Point(416, 84)
        Me.tbOutlineCode.Name = "tbOutlineCode"
        Me.tbOutlineCode.Size = New System.Drawing.Size(85, 20)
        Me.tbOutlineCode.TabIndex = 19
        Me.tbOutlineCode.Text = "###"
        Me.tbOutlineCode.Visible = False
        '
        'bSetResourceField
        '
        Me.bSetResourceField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bSetResourceField.Image = My.Resources.Images.Resource
        Me.bSetResourceField.Location = New System.Drawing.Point(3, 235)
        Me.bSetResourceField.Name = "bSetResourceField"
        Me.bSetResourceField.Size = New System.Drawing.Size(25, 25)
        Me.bSetResourceField.TabIndex = 21
        Me.bSetResourceField.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.tlp.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 27)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Тип таблицы:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbTableType
        '
        Me.tlp.SetColumnSpan(Me.cbTableType, 7)
        Me.cbTableType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbTableType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTableType.FormattingEnabled = True
        Me.cbTableType.Location = New System.Drawing.Point(102, 57)
        Me.cbTableType.Name = "cbTableType"
        Me.cbTableType.Size = New System.Drawing.Size(658, 21)
        Me.cbTableType.TabIndex = 23
        '
        'bSetResponsibleField
        '
        Me.bSetResponsibleField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bSetResponsibleField.Image = My.Resources.Images.Responsible
        Me.bSetResponsibleField.Location = New System.Drawing.Point(3, 266)
        Me.bSetResponsibleField.Name = "bSetResponsibleField"
        Me.bSetResponsibleField.Size = New System.Drawing.Size(25, 25)
        Me.bSetResponsibleField.TabIndex = 24
        Me.bSetResponsibleField.UseVisualStyleBackColor = True
        '
        'bSetReference
        '
        Me.bSetReference.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bSetReference.Image = My.Resources.Images.Reference
        Me.bSetReference.Location = New System.Drawing.Point(3, 297)
        Me.bSetReference.Name = "bSetReference"
        Me.bSetReference.Size = New System.Drawing.Size(25, 25)
        Me.bSetReference.TabIndex = 25
        Me.bSetReference.UseVisualStyleBackColor = True
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = My.Resources.Images.CleanBackground
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewImageColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewImageColumn2
        '
        Me.DataGridViewImageColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewImageColumn2.HeaderText = ""
        Me.DataGridViewImageColumn2.Image = My.Resources.Images.CleanBackground
        Me.DataGridViewImageColumn2.MinimumWidth = 19
        Me.DataGridViewImageColumn2.Name = "DataGridViewImageColumn2"
        Me.DataGridViewImageColumn2.Width = 19
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.tsbTimeScale, Me.tsbSave, Me.tslControlCaption})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(763, 50)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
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
        'tsbTimeScale
        '
        Me.tsbTimeScale.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbTimeScale.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbTimeScale.Image = CType(resources.GetObject("tsbTimeScale.Image"), System.Drawing.Image)
        Me.tsbTimeScale.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTimeScale.Name = "tsbTimeScale"
        Me.tsbTimeScale.Size = New System.Drawing.Size(183, 47)
        Me.tsbTimeScale.Text = "Создать повременную таблицу"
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
        'tslControlCaption
        '
        Me.tslControlCaption.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tslControlCaption.Name = "tslControlCaption"
        Me.tslControlCaption.Size = New System.Drawing.Size(145, 47)
        Me.tslControlCaption.Text = "tslControlCaption"
        '
        'TableEditorControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.tlp)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "TableEditorControl"
        Me.Size = New System.Drawing.Size(763, 557)
        Me.tlp.ResumeLayout(False)
        Me.tlp.PerformLayout()
        CType(Me.dgvTableFieldList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvType, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbAliasTable As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbViewName As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dgvTableFieldList As System.Windows.Forms.DataGridView
    Friend WithEvents bAdd As System.Windows.Forms.Button
    Friend WithEvents bDel As System.Windows.Forms.Button
    Friend WithEvents dvType As System.Data.DataView
    Friend WithEvents bSetKey As System.Windows.Forms.Button
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents DataGridViewImageColumn2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents lSeparator As System.Windows.Forms.Label
    Friend WithEvents cbParentChild As System.Windows.Forms.CheckBox
    Friend WithEvents tbOutlineCode As System.Windows.Forms.TextBox
    Friend WithEvents bSetResourceField As System.Windows.Forms.Button
    Friend WithEvents tt As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslControlCaption As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cbTableType As System.Windows.Forms.ComboBox
    Friend WithEvents bSetResponsibleField As System.Windows.Forms.Button
    Friend WithEvents colTableFieldId As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colTFTableId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIcon As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colIsKeyField As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colIsResField As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colIsResponsField As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colTFAliasField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTFField As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTFType As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents colTFTypeSize As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTFRo As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colRefTableId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colRefFieldId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tsbTimeScale As System.Windows.Forms.ToolStripButton
    Friend WithEvents bSetReference As System.Windows.Forms.Button

End Class
