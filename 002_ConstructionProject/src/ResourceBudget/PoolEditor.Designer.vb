Namespace ResourceBudget
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PoolEditor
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
        Dim ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
        Dim ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
        Dim ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim ComponentResourceManager As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PoolEditor))
        Me.categoryTabs = New System.Windows.Forms.TabControl()
        Me.resourcesTabPage = New System.Windows.Forms.TabPage()
        Me.resourcesGridView = New System.Windows.Forms.DataGridView()
        Me.resRoleCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.resNameCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.resKindCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.resMaterialLabelCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.resStandardRateCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.resVirtualCol = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.resourcesToolStrip = New System.Windows.Forms.ToolStrip()
        Me.resKindCombo = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.resNameText = New System.Windows.Forms.ToolStripTextBox()
        Me.createResButton = New System.Windows.Forms.ToolStripButton()
        Me.editResButton = New System.Windows.Forms.ToolStripButton()
        Me.selectRoleButton = New System.Windows.Forms.ToolStripButton()
        Me.replaceNormButton = New System.Windows.Forms.ToolStripButton()
        Me.copyResButton = New System.Windows.Forms.ToolStripButton()
        Me.deleteResButton = New System.Windows.Forms.ToolStripButton()
        Me.teamsTabPage = New System.Windows.Forms.TabPage()
        Me.teamsGridView = New System.Windows.Forms.DataGridView()
        Me.teamCodeCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.teamNameCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.teamStandardRateCol = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.teamsToolStrip = New System.Windows.Forms.ToolStrip()
        Me.createTeamButton = New System.Windows.Forms.ToolStripButton()
        Me.editTeamButton = New System.Windows.Forms.ToolStripButton()
        Me.deleteTeamButton = New System.Windows.Forms.ToolStripButton()
        ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.categoryTabs.SuspendLayout()
        Me.resourcesTabPage.SuspendLayout()
        CType(Me.resourcesGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.resourcesToolStrip.SuspendLayout()
        Me.teamsTabPage.SuspendLayout()
        CType(Me.teamsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.teamsToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripSeparator1
        '
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        ToolStripLabel1.Name = "ToolStripLabel1"
        ToolStripLabel1.Size = New System.Drawing.Size(30, 22)
        ToolStripLabel1.Text = "Вид:"
        '
        'ToolStripLabel2
        '
        ToolStripLabel2.Name = "ToolStripLabel2"
        ToolStripLabel2.Size = New System.Drawing.Size(62, 22)
        ToolStripLabel2.Text = "Название:"
        '
        'categoryTabs
        '
        Me.categoryTabs.Controls.Add(Me.resourcesTabPage)
        Me.categoryTabs.Controls.Add(Me.teamsTabPage)
        Me.categoryTabs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.categoryTabs.Location = New System.Drawing.Point(0, 0)
        Me.categoryTabs.Name = "categoryTabs"
        Me.categoryTabs.SelectedIndex = 0
        Me.categoryTabs.Size = New System.Drawing.Size(624, 442)
        Me.categoryTabs.TabIndex = 0
        '
        'resourcesTabPage
        '
        Me.resourcesTabPage.Controls.Add(Me.resourcesGridView)
        Me.resourcesTabPage.Controls.Add(Me.resourcesToolStrip)
        Me.resourcesTabPage.Location = New System.Drawing.Point(4, 22)
        Me.resourcesTabPage.Name = "resourcesTabPage"
        Me.resourcesTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.resourcesTabPage.Size = New System.Drawing.Size(616, 416)
        Me.resourcesTabPage.TabIndex = 0
        Me.resourcesTabPage.Text = "Ресурсы"
        Me.resourcesTabPage.UseVisualStyleBackColor = True
        '
        'resourcesGridView
        '
        Me.resourcesGridView.AllowUserToAddRows = False
        Me.resourcesGridView.AllowUserToDeleteRows = False
        Me.resourcesGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.resourcesGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.resRoleCol, Me.resNameCol, Me.resKindCol, Me.resMaterialLabelCol, Me.resStandardRateCol, Me.resVirtualCol})
        Me.resourcesGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.resourcesGridView.Location = New System.Drawing.Point(3, 28)
        Me.resourcesGridView.MultiSelect = False
        Me.resourcesGridView.Name = "resourcesGridView"
        Me.resourcesGridView.RowHeadersVisible = False
        Me.resourcesGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.resourcesGridView.Size = New System.Drawing.Size(610, 385)
        Me.resourcesGridView.TabIndex = 2
        '
        'resRoleCol
        '
        Me.resRoleCol.HeaderText = "Роль"
        Me.resRoleCol.Name = "resRoleCol"
        Me.resRoleCol.ReadOnly = True
        Me.resRoleCol.Width = 80
        '
        'resNameCol
        '
        Me.resNameCol.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.resNameCol.HeaderText = "Название"
        Me.resNameCol.Name = "resNameCol"
        Me.resNameCol.ReadOnly = True
        '
        'resKindCol
        '
        Me.resKindCol.HeaderText = "Вид"
        Me.resKindCol.Name = "resKindCol"
        Me.resKindCol.ReadOnly = True
        Me.resKindCol.Width = 80
        '
        'resMaterialLabelCol
        '
        Me.resMaterialLabelCol.HeaderText = "Единица измерения"
        Me.resMaterialLabelCol.Name = "resMaterialLabelCol"
        Me.resMaterialLabelCol.Width = 70
        '
        'resStandardRateCol
        '
        DataGridViewCellStyle1.NullValue = Nothing
        Me.resStandardRateCol.DefaultCellStyle = DataGridViewCellStyle1
        Me.resStandardRateCol.HeaderText = "Стандартная ставка"
        Me.resStandardRateCol.Name = "resStandardRateCol"
        Me.resStandardRateCol.Width = 80
        '
        'resVirtualCol
        '
        Me.resVirtualCol.HeaderText = "Виртуал."
        Me.resVirtualCol.Name = "resVirtualCol"
        Me.resVirtualCol.Width = 60
        '
        'resourcesToolStrip
        '
        Me.resourcesToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {ToolStripLabel1, Me.resKindCombo, Me.ToolStripSeparator2, ToolStripLabel2, Me.resNameText, ToolStripSeparator1, Me.createResButton, Me.editResButton, Me.selectRoleButton, Me.replaceNormButton, Me.copyResButton, Me.deleteResButton})
        Me.resourcesToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.resourcesToolStrip.Name = "resourcesToolStrip"
        Me.resourcesToolStrip.Size = New System.Drawing.Size(610, 25)
        Me.resourcesToolStrip.TabIndex = 1
        Me.resourcesToolStrip.Text = "ToolStrip1"
        '
        'resKindCombo
        '
        Me.resKindCombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resKindCombo.Name = "resKindCombo"
        Me.resKindCombo.Size = New System.Drawing.Size(121, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'resNameText
        '
        Me.resNameText.Name = "resNameText"
        Me.resNameText.Size = New System.Drawing.Size(150, 25)
        '
        'createResButton
        '
        Me.createResButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.createResButton.Image = CType(ComponentResourceManager.GetObject("createResButton.Image"), System.Drawing.Image)
        Me.createResButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.createResButton.Name = "createResButton"
        Me.createResButton.Size = New System.Drawing.Size(23, 22)
        Me.createResButton.Text = "Создать составной ресурс"
        '
        'editResButton
        '
        Me.editResButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.editResButton.Image = CType(ComponentResourceManager.GetObject("editResButton.Image"), System.Drawing.Image)
        Me.editResButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editResButton.Name = "editResButton"
        Me.editResButton.Size = New System.Drawing.Size(23, 22)
        Me.editResButton.Text = "Редактировать составной ресурс"
        '
        'selectRoleButton
        '
        Me.selectRoleButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.selectRoleButton.Image = CType(ComponentResourceManager.GetObject("selectRoleButton.Image"), System.Drawing.Image)
        Me.selectRoleButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.selectRoleButton.Name = "selectRoleButton"
        Me.selectRoleButton.Size = New System.Drawing.Size(23, 22)
        Me.selectRoleButton.Text = "Выбрать роль ресурса"
        '
        'replaceNormButton
        '
        Me.replaceNormButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.replaceNormButton.Image = CType(ComponentResourceManager.GetObject("replaceNormButton.Image"), System.Drawing.Image)
        Me.replaceNormButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.replaceNormButton.Name = "replaceNormButton"
        Me.replaceNormButton.Size = New System.Drawing.Size(23, 22)
        Me.replaceNormButton.Text = "Заменить нормативы"
        '
        'copyResButton
        '
        Me.copyResButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.copyResButton.Image = CType(ComponentResourceManager.GetObject("copyResButton.Image"), System.Drawing.Image)
        Me.copyResButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.copyResButton.Name = "copyResButton"
        Me.copyResButton.Size = New System.Drawing.Size(23, 22)
        Me.copyResButton.Text = "Скопировать составной ресурс"
        '
        'deleteResButton
        '
        Me.deleteResButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.deleteResButton.Image = CType(ComponentResourceManager.GetObject("deleteResButton.Image"), System.Drawing.Image)
        Me.deleteResButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deleteResButton.Name = "deleteResButton"
        Me.deleteResButton.Size = New System.Drawing.Size(23, 22)
        Me.deleteResButton.Text = "Удалить составной ресурс"
        '
        'teamsTabPage
        '
        Me.teamsTabPage.Controls.Add(Me.teamsGridView)
        Me.teamsTabPage.Controls.Add(Me.teamsToolStrip)
        Me.teamsTabPage.Location = New System.Drawing.Point(4, 22)
        Me.teamsTabPage.Name = "teamsTabPage"
        Me.teamsTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.teamsTabPage.Size = New System.Drawing.Size(616, 416)
        Me.teamsTabPage.TabIndex = 1
        Me.teamsTabPage.Text = "Команды"
        Me.teamsTabPage.UseVisualStyleBackColor = True
        '
        'teamsGridView
        '
        Me.teamsGridView.AllowUserToAddRows = False
        Me.teamsGridView.AllowUserToDeleteRows = False
        Me.teamsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.teamsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.teamCodeCol, Me.teamNameCol, Me.teamStandardRateCol})
        Me.teamsGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.teamsGridView.Location = New System.Drawing.Point(3, 28)
        Me.teamsGridView.MultiSelect = False
        Me.teamsGridView.Name = "teamsGridView"
        Me.teamsGridView.ReadOnly = True
        Me.teamsGridView.RowHeadersVisible = False
        Me.teamsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.teamsGridView.Size = New System.Drawing.Size(610, 385)
        Me.teamsGridView.TabIndex = 1
        '
        'teamCodeCol
        '
        Me.teamCodeCol.HeaderText = "Код"
        Me.teamCodeCol.Name = "teamCodeCol"
        Me.teamCodeCol.ReadOnly = True
        '
        'teamNameCol
        '
        Me.teamNameCol.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.teamNameCol.HeaderText = "Название"
        Me.teamNameCol.Name = "teamNameCol"
        Me.teamNameCol.ReadOnly = True
        '
        'teamStandardRateCol
        '
        Me.teamStandardRateCol.HeaderText = "Стандартная ставка"
        Me.teamStandardRateCol.Name = "teamStandardRateCol"
        Me.teamStandardRateCol.ReadOnly = True
        '
        'teamsToolStrip
        '
        Me.teamsToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.createTeamButton, Me.editTeamButton, Me.deleteTeamButton})
        Me.teamsToolStrip.Location = New System.Drawing.Point(3, 3)
        Me.teamsToolStrip.Name = "teamsToolStrip"
        Me.teamsToolStrip.Size = New System.Drawing.Size(610, 25)
        Me.teamsToolStrip.TabIndex = 0
        Me.teamsToolStrip.Text = "ToolStrip2"
        '
        'createTeamButton
        '
        Me.createTeamButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.createTeamButton.Image = CType(ComponentResourceManager.GetObject("createTeamButton.Image"), System.Drawing.Image)
        Me.createTeamButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.createTeamButton.Name = "createTeamButton"
        Me.createTeamButton.Size = New System.Drawing.Size(23, 22)
        Me.createTeamButton.Text = "Создать команду"
        '
        'editTeamButton
        '
        Me.editTeamButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.editTeamButton.Image = CType(ComponentResourceManager.GetObject("editTeamButton.Image"), System.Drawing.Image)
        Me.editTeamButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.editTeamButton.Name = "editTeamButton"
        Me.editTeamButton.Size = New System.Drawing.Size(23, 22)
        Me.editTeamButton.Text = "Редактировать команду"
        '
        'deleteTeamButton
        '
        Me.deleteTeamButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.deleteTeamButton.Image = CType(ComponentResourceManager.GetObject("deleteTeamButton.Image"), System.Drawing.Image)
        Me.deleteTeamButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deleteTeamButton.Name = "deleteTeamButton"
        Me.deleteTeamButton.Size = New System.Drawing.Size(23, 22)
        Me.deleteTeamButton.Text = "Удалить команду"
        '
        'PoolEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.categoryTabs)
        Me.MinimumSize = New System.Drawing.Size(460, 400)
        Me.Name = "PoolEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Справочник нормативов"
        Me.categoryTabs.ResumeLayout(False)
        Me.resourcesTabPage.ResumeLayout(False)
        Me.resourcesTabPage.PerformLayout()
        CType(Me.resourcesGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.resourcesToolStrip.ResumeLayout(False)
        Me.resourcesToolStrip.PerformLayout()
        Me.teamsTabPage.ResumeLayout(False)
        Me.teamsTabPage.PerformLayout()
        CType(Me.teamsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.teamsToolStrip.ResumeLayout(False)
        Me.teamsToolStrip.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents resourcesGridView As System.Windows.Forms.DataGridView
    Friend WithEvents teamCodeCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents teamNameCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents teamStandardRateCol As System.Windows.Forms.DataGridViewTextBoxColumn
    Private WithEvents teamsGridView As System.Windows.Forms.DataGridView
    Private WithEvents categoryTabs As TabControl
    Private WithEvents resourcesTabPage As TabPage
    Private WithEvents teamsTabPage As TabPage
    Private WithEvents resourcesToolStrip As ToolStrip
    Private WithEvents teamsToolStrip As ToolStrip
    Private WithEvents createResButton As ToolStripButton
    Private WithEvents editResButton As ToolStripButton
    Private WithEvents selectRoleButton As ToolStripButton
    Private WithEvents replaceNormButton As ToolStripButton
    Private WithEvents createTeamButton As ToolStripButton
    Private WithEvents editTeamButton As ToolStripButton
    Private WithEvents resKindCombo As ToolStripComboBox
    Private WithEvents deleteResButton As ToolStripButton
    Private WithEvents deleteTeamButton As ToolStripButton
    Friend WithEvents resRoleCol As DataGridViewTextBoxColumn
    Friend WithEvents resNameCol As DataGridViewTextBoxColumn
    Friend WithEvents resKindCol As DataGridViewTextBoxColumn
    Friend WithEvents resMaterialLabelCol As DataGridViewTextBoxColumn
    Friend WithEvents resStandardRateCol As DataGridViewTextBoxColumn
    Friend WithEvents resVirtualCol As DataGridViewCheckBoxColumn
    Private WithEvents copyResButton As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Private WithEvents resNameText As ToolStripTextBox
End Class
End Namespace
