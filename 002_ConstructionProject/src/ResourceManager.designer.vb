<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResourceManager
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResourceManager))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.filterSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cbOnlyMyResources = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbResourceType = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnSelectProject = New System.Windows.Forms.Button()
        Me.tbProject = New System.Windows.Forms.TextBox()
        Me.rbProjectPool = New System.Windows.Forms.RadioButton()
        Me.rbResPool = New System.Windows.Forms.RadioButton()
        Me.rbResKindPool = New System.Windows.Forms.RadioButton()
        Me.poolSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.poolTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnPoolMaximaze = New System.Windows.Forms.Button()
        Me.btnHideFilter = New System.Windows.Forms.Button()
        Me.poolPanel = New System.Windows.Forms.Panel()
        Me.projectTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.projectPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnProjectMaximize = New System.Windows.Forms.Button()
        Me.buttonsTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.bDelRes = New System.Windows.Forms.Button()
        Me.bAddRes = New System.Windows.Forms.Button()
        Me.mainPanel = New System.Windows.Forms.Panel()
        Me.buttonsPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.filterSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.filterSplitContainer.Panel1.SuspendLayout()
        Me.filterSplitContainer.Panel2.SuspendLayout()
        Me.filterSplitContainer.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.poolSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.poolSplitContainer.Panel1.SuspendLayout()
        Me.poolSplitContainer.Panel2.SuspendLayout()
        Me.poolSplitContainer.SuspendLayout()
        Me.poolTableLayoutPanel.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.projectTableLayoutPanel.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.buttonsTableLayoutPanel.SuspendLayout()
        Me.mainPanel.SuspendLayout()
        Me.buttonsPanel.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.tsbSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1134, 60)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbCancel
        '
        Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCancel.Image = CType(resources.GetObject("tsbCancel.Image"), System.Drawing.Image)
        Me.tsbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Size = New System.Drawing.Size(82, 57)
        Me.tsbCancel.Text = "Отмена"
        '
        'tsbSave
        '
        Me.tsbSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(109, 57)
        Me.tsbSave.Text = "Сохранить"
        '
        'filterSplitContainer
        '
        Me.filterSplitContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.filterSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.filterSplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.filterSplitContainer.IsSplitterFixed = True
        Me.filterSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.filterSplitContainer.Name = "filterSplitContainer"
        Me.filterSplitContainer.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'filterSplitContainer.Panel1
        '
        Me.filterSplitContainer.Panel1.Controls.Add(Me.GroupBox2)
        Me.filterSplitContainer.Panel1.Controls.Add(Me.GroupBox1)
        '
        'filterSplitContainer.Panel2
        '
        Me.filterSplitContainer.Panel2.Controls.Add(Me.poolSplitContainer)
        Me.filterSplitContainer.Size = New System.Drawing.Size(1134, 610)
        Me.filterSplitContainer.SplitterDistance = 149
        Me.filterSplitContainer.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cbOnlyMyResources)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.cbResourceType)
        Me.GroupBox2.Location = New System.Drawing.Point(576, 18)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(544, 107)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Фильтр"
        '
        'cbOnlyMyResources
        '
        Me.cbOnlyMyResources.AutoSize = True
        Me.cbOnlyMyResources.Location = New System.Drawing.Point(10, 51)
        Me.cbOnlyMyResources.Name = "cbOnlyMyResources"
        Me.cbOnlyMyResources.Size = New System.Drawing.Size(163, 21)
        Me.cbOnlyMyResources.TabIndex = 9
        Me.cbOnlyMyResources.Text = "только мои ресурсы"
        Me.cbOnlyMyResources.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(7, 23)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(94, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Тип ресурса:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'cbResourceType
        '
        Me.cbResourceType.DisplayMember = "Name"
        Me.cbResourceType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbResourceType.FormattingEnabled = True
        Me.cbResourceType.Location = New System.Drawing.Point(109, 21)
        Me.cbResourceType.Margin = New System.Windows.Forms.Padding(4)
        Me.cbResourceType.Name = "cbResourceType"
        Me.cbResourceType.Size = New System.Drawing.Size(298, 24)
        Me.cbResourceType.TabIndex = 8
        Me.cbResourceType.ValueMember = "Id"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnSelectProject)
        Me.GroupBox1.Controls.Add(Me.tbProject)
        Me.GroupBox1.Controls.Add(Me.rbProjectPool)
        Me.GroupBox1.Controls.Add(Me.rbResPool)
        Me.GroupBox1.Controls.Add(Me.rbResKindPool)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 18)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(550, 107)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Пул ресурсов"
        '
        'btnSelectProject
        '
        Me.btnSelectProject.Location = New System.Drawing.Point(499, 76)
        Me.btnSelectProject.Name = "btnSelectProject"
        Me.btnSelectProject.Size = New System.Drawing.Size(32, 23)
        Me.btnSelectProject.TabIndex = 4
        Me.btnSelectProject.Text = "..."
        Me.btnSelectProject.UseVisualStyleBackColor = True
        '
        'tbProject
        '
        Me.tbProject.Location = New System.Drawing.Point(154, 77)
        Me.tbProject.Name = "tbProject"
        Me.tbProject.ReadOnly = True
        Me.tbProject.Size = New System.Drawing.Size(345, 22)
        Me.tbProject.TabIndex = 3
        Me.tbProject.Text = "[Все проекты]"
        '
        'rbProjectPool
        '
        Me.rbProjectPool.AutoSize = True
        Me.rbProjectPool.Location = New System.Drawing.Point(7, 78)
        Me.rbProjectPool.Name = "rbProjectPool"
        Me.rbProjectPool.Size = New System.Drawing.Size(142, 21)
        Me.rbProjectPool.TabIndex = 2
        Me.rbProjectPool.TabStop = True
        Me.rbProjectPool.Text = "ресурсы проекта"
        Me.rbProjectPool.UseVisualStyleBackColor = True
        '
        'rbResPool
        '
        Me.rbResPool.AutoSize = True
        Me.rbResPool.Location = New System.Drawing.Point(7, 50)
        Me.rbResPool.Name = "rbResPool"
        Me.rbResPool.Size = New System.Drawing.Size(116, 21)
        Me.rbResPool.TabIndex = 1
        Me.rbResPool.TabStop = True
        Me.rbResPool.Text = "пул ресурсов"
        Me.rbResPool.UseVisualStyleBackColor = True
        '
        'rbResKindPool
        '
        Me.rbResKindPool.AutoSize = True
        Me.rbResKindPool.Location = New System.Drawing.Point(7, 22)
        Me.rbResKindPool.Name = "rbResKindPool"
        Me.rbResKindPool.Size = New System.Drawing.Size(158, 21)
        Me.rbResKindPool.TabIndex = 0
        Me.rbResKindPool.TabStop = True
        Me.rbResKindPool.Text = "пул видов ресурсов"
        Me.rbResKindPool.UseVisualStyleBackColor = True
        '
        'poolSplitContainer
        '
        Me.poolSplitContainer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.poolSplitContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.poolSplitContainer.Location = New System.Drawing.Point(0, 0)
        Me.poolSplitContainer.Name = "poolSplitContainer"
        '
        'poolSplitContainer.Panel1
        '
        Me.poolSplitContainer.Panel1.Controls.Add(Me.poolTableLayoutPanel)
        '
        'poolSplitContainer.Panel2
        '
        Me.poolSplitContainer.Panel2.Controls.Add(Me.projectTableLayoutPanel)
        Me.poolSplitContainer.Size = New System.Drawing.Size(1134, 457)
        Me.poolSplitContainer.SplitterDistance = 568
        Me.poolSplitContainer.TabIndex = 0
        '
        'poolTableLayoutPanel
        '
        Me.poolTableLayoutPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.poolTableLayoutPanel.ColumnCount = 1
        Me.poolTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.poolTableLayoutPanel.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.poolTableLayoutPanel.Controls.Add(Me.poolPanel, 0, 1)
        Me.poolTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.poolTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.poolTableLayoutPanel.Name = "poolTableLayoutPanel"
        Me.poolTableLayoutPanel.RowCount = 2
        Me.poolTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.poolTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.poolTableLayoutPanel.Size = New System.Drawing.Size(564, 453)
        Me.poolTableLayoutPanel.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnPoolMaximaze, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btnHideFilter, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(556, 29)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(30, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(101, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Пул ресурсов:"
        '
        'btnPoolMaximaze
        '
        Me.btnPoolMaximaze.Location = New System.Drawing.Point(533, 0)
        Me.btnPoolMaximaze.Margin = New System.Windows.Forms.Padding(0)
        Me.btnPoolMaximaze.Name = "btnPoolMaximaze"
        Me.btnPoolMaximaze.Size = New System.Drawing.Size(23, 23)
        Me.btnPoolMaximaze.TabIndex = 1
        Me.btnPoolMaximaze.Text = "+"
        Me.btnPoolMaximaze.UseVisualStyleBackColor = True
        '
        'btnHideFilter
        '
        Me.btnHideFilter.Location = New System.Drawing.Point(0, 0)
        Me.btnHideFilter.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHideFilter.Name = "btnHideFilter"
        Me.btnHideFilter.Size = New System.Drawing.Size(23, 23)
        Me.btnHideFilter.TabIndex = 1
        Me.btnHideFilter.Text = "^"
        Me.btnHideFilter.UseVisualStyleBackColor = True
        '
        'poolPanel
        '
        Me.poolPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.poolPanel.Location = New System.Drawing.Point(4, 40)
        Me.poolPanel.Name = "poolPanel"
        Me.poolPanel.Size = New System.Drawing.Size(556, 409)
        Me.poolPanel.TabIndex = 2
        '
        'projectTableLayoutPanel
        '
        Me.projectTableLayoutPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.projectTableLayoutPanel.ColumnCount = 1
        Me.projectTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.projectTableLayoutPanel.Controls.Add(Me.projectPanel, 0, 1)
        Me.projectTableLayoutPanel.Controls.Add(Me.TableLayoutPanel4, 0, 0)
        Me.projectTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.projectTableLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.projectTableLayoutPanel.Name = "projectTableLayoutPanel"
        Me.projectTableLayoutPanel.RowCount = 2
        Me.projectTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.projectTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.projectTableLayoutPanel.Size = New System.Drawing.Size(558, 453)
        Me.projectTableLayoutPanel.TabIndex = 1
        '
        'projectPanel
        '
        Me.projectPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.projectPanel.Location = New System.Drawing.Point(4, 40)
        Me.projectPanel.Name = "projectPanel"
        Me.projectPanel.Size = New System.Drawing.Size(550, 409)
        Me.projectPanel.TabIndex = 1
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 4.727273!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 95.27273!))
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btnProjectMaximize, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 1
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(550, 29)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(29, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(191, 17)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Ресурсы текущего проекта:"
        '
        'btnProjectMaximize
        '
        Me.btnProjectMaximize.Location = New System.Drawing.Point(0, 0)
        Me.btnProjectMaximize.Margin = New System.Windows.Forms.Padding(0)
        Me.btnProjectMaximize.Name = "btnProjectMaximize"
        Me.btnProjectMaximize.Size = New System.Drawing.Size(23, 23)
        Me.btnProjectMaximize.TabIndex = 0
        Me.btnProjectMaximize.Text = "+"
        Me.btnProjectMaximize.UseVisualStyleBackColor = True
        '
        'buttonsTableLayoutPanel
        '
        Me.buttonsTableLayoutPanel.ColumnCount = 1
        Me.buttonsTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.buttonsTableLayoutPanel.Controls.Add(Me.bDelRes, 0, 1)
        Me.buttonsTableLayoutPanel.Controls.Add(Me.bAddRes, 0, 0)
        Me.buttonsTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.buttonsTableLayoutPanel.Location = New System.Drawing.Point(6, 6)
        Me.buttonsTableLayoutPanel.Name = "buttonsTableLayoutPanel"
        Me.buttonsTableLayoutPanel.Padding = New System.Windows.Forms.Padding(5)
        Me.buttonsTableLayoutPanel.RowCount = 2
        Me.buttonsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.buttonsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.buttonsTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.buttonsTableLayoutPanel.Size = New System.Drawing.Size(67, 121)
        Me.buttonsTableLayoutPanel.TabIndex = 3
        '
        'bDelRes
        '
        Me.bDelRes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bDelRes.Image = Global.ConstructionProject.My.Resources.Resources.DelRes
        Me.bDelRes.Location = New System.Drawing.Point(9, 64)
        Me.bDelRes.Margin = New System.Windows.Forms.Padding(4)
        Me.bDelRes.Name = "bDelRes"
        Me.bDelRes.Size = New System.Drawing.Size(49, 48)
        Me.bDelRes.TabIndex = 2
        Me.bDelRes.UseVisualStyleBackColor = True
        '
        'bAddRes
        '
        Me.bAddRes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bAddRes.Image = Global.ConstructionProject.My.Resources.Resources.AddRes
        Me.bAddRes.Location = New System.Drawing.Point(9, 9)
        Me.bAddRes.Margin = New System.Windows.Forms.Padding(4)
        Me.bAddRes.Name = "bAddRes"
        Me.bAddRes.Size = New System.Drawing.Size(49, 47)
        Me.bAddRes.TabIndex = 1
        Me.bAddRes.UseVisualStyleBackColor = True
        '
        'mainPanel
        '
        Me.mainPanel.Controls.Add(Me.filterSplitContainer)
        Me.mainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mainPanel.Location = New System.Drawing.Point(0, 60)
        Me.mainPanel.Name = "mainPanel"
        Me.mainPanel.Size = New System.Drawing.Size(1134, 610)
        Me.mainPanel.TabIndex = 2
        '
        'buttonsPanel
        '
        Me.buttonsPanel.Controls.Add(Me.TableLayoutPanel2)
        Me.buttonsPanel.Location = New System.Drawing.Point(531, 411)
        Me.buttonsPanel.Margin = New System.Windows.Forms.Padding(30)
        Me.buttonsPanel.Name = "buttonsPanel"
        Me.buttonsPanel.Size = New System.Drawing.Size(79, 133)
        Me.buttonsPanel.TabIndex = 4
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.OutsetPartial
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.buttonsTableLayoutPanel, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(79, 133)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'ResourceManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1134, 670)
        Me.Controls.Add(Me.buttonsPanel)
        Me.Controls.Add(Me.mainPanel)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MinimizeBox = False
        Me.Name = "ResourceManager"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Менеджер ресурсов"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.filterSplitContainer.Panel1.ResumeLayout(False)
        Me.filterSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.filterSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.filterSplitContainer.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.poolSplitContainer.Panel1.ResumeLayout(False)
        Me.poolSplitContainer.Panel2.ResumeLayout(False)
        CType(Me.poolSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.poolSplitContainer.ResumeLayout(False)
        Me.poolTableLayoutPanel.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.projectTableLayoutPanel.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.buttonsTableLayoutPanel.ResumeLayout(False)
        Me.mainPanel.ResumeLayout(False)
        Me.buttonsPanel.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents filterSplitContainer As SplitContainer
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents poolTableLayoutPanel As TableLayoutPanel
    Friend WithEvents projectTableLayoutPanel As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents buttonsTableLayoutPanel As TableLayoutPanel
    Friend WithEvents poolSplitContainer As SplitContainer
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents btnHideFilter As Button
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents btnProjectMaximize As Button
    Friend WithEvents btnPoolMaximaze As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents bAddRes As Button
    Friend WithEvents bDelRes As Button
    Friend WithEvents mainPanel As Panel
    Friend WithEvents poolPanel As Panel
    Friend WithEvents projectPanel As Panel
    Friend WithEvents buttonsPanel As Panel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents rbProjectPool As RadioButton
    Friend WithEvents rbResPool As RadioButton
    Friend WithEvents rbResKindPool As RadioButton
    Friend WithEvents tbProject As TextBox
    Friend WithEvents btnSelectProject As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents Label4 As Label
    Friend WithEvents cbResourceType As ComboBox
    Friend WithEvents cbOnlyMyResources As CheckBox
End Class
