Namespace ResourceBudget
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditComplexRes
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
        Dim Label7 As System.Windows.Forms.Label
        Dim GroupBox1 As System.Windows.Forms.GroupBox
        Me.resKindTabs = New System.Windows.Forms.TabControl()
        Me.workResTab = New System.Windows.Forms.TabPage()
        Me.workResList = New System.Windows.Forms.ListBox()
        Me.delWorkButton = New System.Windows.Forms.Button()
        Me.addWorkButton = New System.Windows.Forms.Button()
        Me.materialResTab = New System.Windows.Forms.TabPage()
        Me.materialResList = New System.Windows.Forms.ListBox()
        Me.delMaterialButton = New System.Windows.Forms.Button()
        Me.addMaterialButton = New System.Windows.Forms.Button()
        Me.machineResTab = New System.Windows.Forms.TabPage()
        Me.machineResList = New System.Windows.Forms.ListBox()
        Me.delMachineButton = New System.Windows.Forms.Button()
        Me.addMachineButton = New System.Windows.Forms.Button()
        Me.itemResTab = New System.Windows.Forms.TabPage()
        Me.itemResList = New System.Windows.Forms.CheckedListBox()
        Me.costCenterTab = New System.Windows.Forms.TabPage()
        Me.costCenterList = New System.Windows.Forms.CheckedListBox()
        Me.limitResTab = New System.Windows.Forms.TabPage()
        Me.limitResList = New System.Windows.Forms.CheckedListBox()
        Me.PaymentResTab = New System.Windows.Forms.TabPage()
        Me.paymentResList = New System.Windows.Forms.CheckedListBox()
        Me.fixedExpenseBox = New ixlemex.NumberBox()
        Me.fixedExpenseLabel = New System.Windows.Forms.Label()
        Me.productivityBox = New ixlemex.NumberBox()
        Me.rateBox = New ixlemex.NumberBox()
        Me.correctionLabel = New System.Windows.Forms.Label()
        Me.correctionBox = New ixlemex.NumberBox()
        Me.rateLabel = New System.Windows.Forms.Label()
        Me.quantityBox = New ixlemex.NumberBox()
        Me.productivityLabel = New System.Windows.Forms.Label()
        Me.utilizationBox = New ixlemex.NumberBox()
        Me.utilizationLabel = New System.Windows.Forms.Label()
        Me.quantityLabel = New System.Windows.Forms.Label()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.nameBox = New System.Windows.Forms.TextBox()
        Me.virtualCheck = New System.Windows.Forms.CheckBox()
        Me.helpTextBox = New System.Windows.Forms.RichTextBox()
        Me.resPropertiesBtn = New System.Windows.Forms.Button()
        Label7 = New System.Windows.Forms.Label()
        GroupBox1 = New System.Windows.Forms.GroupBox()
        GroupBox1.SuspendLayout()
        Me.resKindTabs.SuspendLayout()
        Me.workResTab.SuspendLayout()
        Me.materialResTab.SuspendLayout()
        Me.machineResTab.SuspendLayout()
        Me.itemResTab.SuspendLayout()
        Me.costCenterTab.SuspendLayout()
        Me.limitResTab.SuspendLayout()
        Me.PaymentResTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(12, 16)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(46, 13)
        Label7.TabIndex = 15
        Label7.Text = "Ресурс:"
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.resKindTabs)
        GroupBox1.Controls.Add(Me.fixedExpenseBox)
        GroupBox1.Controls.Add(Me.fixedExpenseLabel)
        GroupBox1.Controls.Add(Me.productivityBox)
        GroupBox1.Controls.Add(Me.rateBox)
        GroupBox1.Controls.Add(Me.correctionLabel)
        GroupBox1.Controls.Add(Me.correctionBox)
        GroupBox1.Controls.Add(Me.rateLabel)
        GroupBox1.Controls.Add(Me.quantityBox)
        GroupBox1.Controls.Add(Me.productivityLabel)
        GroupBox1.Controls.Add(Me.utilizationBox)
        GroupBox1.Controls.Add(Me.utilizationLabel)
        GroupBox1.Controls.Add(Me.quantityLabel)
        GroupBox1.Location = New System.Drawing.Point(12, 67)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New System.Drawing.Size(448, 377)
        GroupBox1.TabIndex = 17
        GroupBox1.TabStop = False
        GroupBox1.Text = "Детализирующие ресурсы"
        '
        'resKindTabs
        '
        Me.resKindTabs.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.resKindTabs.Controls.Add(Me.workResTab)
        Me.resKindTabs.Controls.Add(Me.materialResTab)
        Me.resKindTabs.Controls.Add(Me.machineResTab)
        Me.resKindTabs.Controls.Add(Me.itemResTab)
        Me.resKindTabs.Controls.Add(Me.costCenterTab)
        Me.resKindTabs.Controls.Add(Me.limitResTab)
        Me.resKindTabs.Controls.Add(Me.PaymentResTab)
        Me.resKindTabs.Location = New System.Drawing.Point(6, 19)
        Me.resKindTabs.Multiline = True
        Me.resKindTabs.Name = "resKindTabs"
        Me.resKindTabs.SelectedIndex = 0
        Me.resKindTabs.Size = New System.Drawing.Size(433, 268)
        Me.resKindTabs.TabIndex = 0
        '
        'workResTab
        '
        Me.workResTab.Controls.Add(Me.workResList)
        Me.workResTab.Controls.Add(Me.delWorkButton)
        Me.workResTab.Controls.Add(Me.addWorkButton)
        Me.workResTab.Location = New System.Drawing.Point(4, 49)
        Me.workResTab.Name = "workResTab"
        Me.workResTab.Padding = New System.Windows.Forms.Padding(3)
        Me.workResTab.Size = New System.Drawing.Size(425, 215)
        Me.workResTab.TabIndex = 0
        Me.workResTab.Text = "Трудовые ресурсы"
        Me.workResTab.UseVisualStyleBackColor = True
        '
        'workResList
        '
        Me.workResList.FormattingEnabled = True
        Me.workResList.HorizontalScrollbar = True
        Me.workResList.Location = New System.Drawing.Point(0, 1)
        Me.workResList.Name = "workResList"
        Me.workResList.Size = New System.Drawing.Size(326, 212)
        Me.workResList.TabIndex = 8
        '
        'delWorkButton
        '
        Me.delWorkButton.Location = New System.Drawing.Point(332, 35)
        Me.delWorkButton.Name = "delWorkButton"
        Me.delWorkButton.Size = New System.Drawing.Size(87, 23)
        Me.delWorkButton.TabIndex = 7
        Me.delWorkButton.Text = "Удалить"
        Me.delWorkButton.UseVisualStyleBackColor = True
        '
        'addWorkButton
        '
        Me.addWorkButton.Location = New System.Drawing.Point(332, 6)
        Me.addWorkButton.Name = "addWorkButton"
        Me.addWorkButton.Size = New System.Drawing.Size(87, 23)
        Me.addWorkButton.TabIndex = 6
        Me.addWorkButton.Text = "Добавить"
        Me.addWorkButton.UseVisualStyleBackColor = True
        '
        'materialResTab
        '
        Me.materialResTab.Controls.Add(Me.materialResList)
        Me.materialResTab.Controls.Add(Me.delMaterialButton)
        Me.materialResTab.Controls.Add(Me.addMaterialButton)
        Me.materialResTab.Location = New System.Drawing.Point(4, 49)
        Me.materialResTab.Name = "materialResTab"
        Me.materialResTab.Padding = New System.Windows.Forms.Padding(3)
        Me.materialResTab.Size = New System.Drawing.Size(425, 215)
        Me.materialResTab.TabIndex = 1
        Me.materialResTab.Text = "Материалы"
        Me.materialResTab.UseVisualStyleBackColor = True
        '
        'materialResList
        '
        Me.materialResList.FormattingEnabled = True
        Me.materialResList.HorizontalScrollbar = True
        Me.materialResList.Location = New System.Drawing.Point(0, 1)
        Me.materialResList.Name = "materialResList"
        Me.materialResList.Size = New System.Drawing.Size(326, 212)
        Me.materialResList.TabIndex = 10
        '
        'delMaterialButton
        '
        Me.delMaterialButton.Location = New System.Drawing.Point(332, 35)
        Me.delMaterialButton.Name = "delMaterialButton"
        Me.delMaterialButton.Size = New System.Drawing.Size(87, 23)
        Me.delMaterialButton.TabIndex = 9
        Me.delMaterialButton.Text = "Удалить"
        Me.delMaterialButton.UseVisualStyleBackColor = True
        '
        'addMaterialButton
        '
        Me.addMaterialButton.Location = New System.Drawing.Point(332, 6)
        Me.addMaterialButton.Name = "addMaterialButton"
        Me.addMaterialButton.Size = New System.Drawing.Size(87, 23)
        Me.addMaterialButton.TabIndex = 8
        Me.addMaterialButton.Text = "Добавить"
        Me.addMaterialButton.UseVisualStyleBackColor = True
        '
        'machineResTab
        '
        Me.machineResTab.Controls.Add(Me.machineResList)
        Me.machineResTab.Controls.Add(Me.delMachineButton)
        Me.machineResTab.Controls.Add(Me.addMachineButton)
        Me.machineResTab.Location = New System.Drawing.Point(4, 49)
        Me.machineResTab.Name = "machineResTab"
        Me.machineResTab.Size = New System.Drawing.Size(425, 215)
        Me.machineResTab.TabIndex = 2
        Me.machineResTab.Text = "Механизмы"
        Me.machineResTab.UseVisualStyleBackColor = True
        '
        'machineResList
        '
        Me.machineResList.FormattingEnabled = True
        Me.machineResList.HorizontalScrollbar = True
        Me.machineResList.Location = New System.Drawing.Point(0, 1)
        Me.machineResList.Name = "machineResList"
        Me.machineResList.Size = New System.Drawing.Size(326, 212)
        Me.machineResList.TabIndex = 10
        '
        'delMachineButton
        '
        Me.delMachineButton.Location = New System.Drawing.Point(332, 35)
        Me.delMachineButton.Name = "delMachineButton"
        Me.delMachineButton.Size = New System.Drawing.Size(87, 23)
        Me.delMachineButton.TabIndex = 9
        Me.delMachineButton.Text = "Удалить"
        Me.delMachineButton.UseVisualStyleBackColor = True
        '
        'addMachineButton
        '
        Me.addMachineButton.Location = New System.Drawing.Point(332, 6)
        Me.addMachineButton.Name = "addMachineButton"
        Me.addMachineButton.Size = New System.Drawing.Size(87, 23)
        Me.addMachineButton.TabIndex = 8
        Me.addMachineButton.Text = "Добавить"
        Me.addMachineButton.UseVisualStyleBackColor = True
        '
        'itemResTab
        '
        Me.itemResTab.Controls.Add(Me.itemResList)
        Me.itemResTab.Location = New System.Drawing.Point(4, 49)
        Me.itemResTab.Name = "itemResTab"
        Me.itemResTab.Size = New System.Drawing.Size(425, 215)
        Me.itemResTab.TabIndex = 3
        Me.itemResTab.Text = "Статьи"
        Me.itemResTab.UseVisualStyleBackColor = True
        '
        'itemResList
        '
        Me.itemResList.FormattingEnabled = True
        Me.itemResList.HorizontalScrollbar = True
        Me.itemResList.Location = New System.Drawing.Point(0, 0)
        Me.itemResList.Name = "itemResList"
        Me.itemResList.Size = New System.Drawing.Size(422, 214)
        Me.itemResList.TabIndex = 5
        '
        'costCenterTab
        '
        Me.costCenterTab.Controls.Add(Me.costCenterList)
        Me.costCenterTab.Location = New System.Drawing.Point(4, 49)
        Me.costCenterTab.Name = "costCenterTab"
        Me.costCenterTab.Padding = New System.Windows.Forms.Padding(3)
        Me.costCenterTab.Size = New System.Drawing.Size(425, 215)
        Me.costCenterTab.TabIndex = 4
        Me.costCenterTab.Text = "Стоимостые центры"
        Me.costCenterTab.UseVisualStyleBackColor = True
        '
        'costCenterList
        '
        Me.costCenterList.FormattingEnabled = True
        Me.costCenterList.HorizontalScrollbar = True
        Me.costCenterList.Location = New System.Drawing.Point(0, 0)
        Me.costCenterList.Name = "costCenterList"
        Me.costCenterList.Size = New System.Drawing.Size(422, 214)
        Me.costCenterList.TabIndex = 5
        '
        'limitResTab
        '
        Me.limitResTab.Controls.Add(Me.limitResList)
        Me.limitResTab.Location = New System.Drawing.Point(4, 49)
        Me.limitResTab.Name = "limitResTab"
        Me.limitResTab.Padding = New System.Windows.Forms.Padding(3)
        Me.limitResTab.Size = New System.Drawing.Size(425, 215)
        Me.limitResTab.TabIndex = 5
        Me.limitResTab.Text = "Лимиты поставок"
        Me.limitResTab.UseVisualStyleBackColor = True
        '
        'limitResList
        '
        Me.limitResList.CheckOnClick = True
        Me.limitResList.FormattingEnabled = True
        Me.limitResList.HorizontalScrollbar = True
        Me.limitResList.Location = New System.Drawing.Point(0, 0)
        Me.limitResList.Name = "limitResList"
        Me.limitResList.Size = New System.Drawing.Size(422, 214)
        Me.limitResList.TabIndex = 0
        '
        'PaymentResTab
        '
        Me.PaymentResTab.Controls.Add(Me.paymentResList)
        Me.PaymentResTab.Location = New System.Drawing.Point(4, 49)
        Me.PaymentResTab.Name = "PaymentResTab"
        Me.PaymentResTab.Padding = New System.Windows.Forms.Padding(3)
        Me.PaymentResTab.Size = New System.Drawing.Size(425, 215)
        Me.PaymentResTab.TabIndex = 6
        Me.PaymentResTab.Text = "Оплата"
        Me.PaymentResTab.UseVisualStyleBackColor = True
        '
        'paymentResList
        '
        Me.paymentResList.FormattingEnabled = True
        Me.paymentResList.HorizontalScrollbar = True
        Me.paymentResList.Location = New System.Drawing.Point(1, 0)
        Me.paymentResList.Name = "paymentResList"
        Me.paymentResList.Size = New System.Drawing.Size(422, 214)
        Me.paymentResList.TabIndex = 6
        '
        'fixedExpenseBox
        '
        Me.fixedExpenseBox.Location = New System.Drawing.Point(142, 293)
        Me.fixedExpenseBox.Name = "fixedExpenseBox"
        Me.fixedExpenseBox.Size = New System.Drawing.Size(75, 20)
        Me.fixedExpenseBox.TabIndex = 1
        '
        'fixedExpenseLabel
        '
        Me.fixedExpenseLabel.AutoSize = True
        Me.fixedExpenseLabel.Location = New System.Drawing.Point(6, 296)
        Me.fixedExpenseLabel.Name = "fixedExpenseLabel"
        Me.fixedExpenseLabel.Size = New System.Drawing.Size(130, 13)
        Me.fixedExpenseLabel.TabIndex = 2
        Me.fixedExpenseLabel.Text = "Фиксированный расход"
        '
        'productivityBox
        '
        Me.productivityBox.Location = New System.Drawing.Point(142, 345)
        Me.productivityBox.Name = "productivityBox"
        Me.productivityBox.Size = New System.Drawing.Size(75, 20)
        Me.productivityBox.TabIndex = 3
        '
        'rateBox
        '
        Me.rateBox.Location = New System.Drawing.Point(352, 293)
        Me.rateBox.Name = "rateBox"
        Me.rateBox.Size = New System.Drawing.Size(75, 20)
        Me.rateBox.TabIndex = 4
        '
        'correctionLabel
        '
        Me.correctionLabel.AutoSize = True
        Me.correctionLabel.Location = New System.Drawing.Point(62, 322)
        Me.correctionLabel.Name = "correctionLabel"
        Me.correctionLabel.Size = New System.Drawing.Size(74, 13)
        Me.correctionLabel.TabIndex = 12
        Me.correctionLabel.Text = "Поправка (%)"
        '
        'correctionBox
        '
        Me.correctionBox.Location = New System.Drawing.Point(142, 319)
        Me.correctionBox.Name = "correctionBox"
        Me.correctionBox.Size = New System.Drawing.Size(75, 20)
        Me.correctionBox.TabIndex = 2
        '
        'rateLabel
        '
        Me.rateLabel.AutoSize = True
        Me.rateLabel.Location = New System.Drawing.Point(272, 296)
        Me.rateLabel.Name = "rateLabel"
        Me.rateLabel.Size = New System.Drawing.Size(74, 13)
        Me.rateLabel.TabIndex = 11
        Me.rateLabel.Text = "Норма на ед."
        '
        'quantityBox
        '
        Me.quantityBox.Location = New System.Drawing.Point(352, 345)
        Me.quantityBox.Name = "quantityBox"
        Me.quantityBox.Size = New System.Drawing.Size(75, 20)
        Me.quantityBox.TabIndex = 6
        '
        'productivityLabel
        '
        Me.productivityLabel.AutoSize = True
        Me.productivityLabel.Location = New System.Drawing.Point(18, 348)
        Me.productivityLabel.Name = "productivityLabel"
        Me.productivityLabel.Size = New System.Drawing.Size(118, 13)
        Me.productivityLabel.TabIndex = 10
        Me.productivityLabel.Text = "Производительность "
        '
        'utilizationBox
        '
        Me.utilizationBox.Location = New System.Drawing.Point(352, 319)
        Me.utilizationBox.Name = "utilizationBox"
        Me.utilizationBox.Size = New System.Drawing.Size(75, 20)
        Me.utilizationBox.TabIndex = 5
        '
        'utilizationLabel
        '
        Me.utilizationLabel.AutoSize = True
        Me.utilizationLabel.Location = New System.Drawing.Point(265, 322)
        Me.utilizationLabel.Name = "utilizationLabel"
        Me.utilizationLabel.Size = New System.Drawing.Size(71, 13)
        Me.utilizationLabel.TabIndex = 9
        Me.utilizationLabel.Text = "Загрузка (%)"
        '
        'quantityLabel
        '
        Me.quantityLabel.AutoSize = True
        Me.quantityLabel.Location = New System.Drawing.Point(280, 348)
        Me.quantityLabel.Name = "quantityLabel"
        Me.quantityLabel.Size = New System.Drawing.Size(66, 13)
        Me.quantityLabel.TabIndex = 8
        Me.quantityLabel.Text = "Количество"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.OK_Button.Location = New System.Drawing.Point(12, 451)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(75, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        Me.OK_Button.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(93, 451)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(75, 23)
        Me.Cancel_Button.TabIndex = 0
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'nameBox
        '
        Me.nameBox.Location = New System.Drawing.Point(64, 13)
        Me.nameBox.Name = "nameBox"
        Me.nameBox.ReadOnly = True
        Me.nameBox.Size = New System.Drawing.Size(396, 20)
        Me.nameBox.TabIndex = 16
        '
        'virtualCheck
        '
        Me.virtualCheck.AutoSize = True
        Me.virtualCheck.Location = New System.Drawing.Point(64, 39)
        Me.virtualCheck.Name = "virtualCheck"
        Me.virtualCheck.Size = New System.Drawing.Size(131, 17)
        Me.virtualCheck.TabIndex = 13
        Me.virtualCheck.Text = "Виртуальный ресурс"
        Me.virtualCheck.UseVisualStyleBackColor = True
        '
        'helpTextBox
        '
        Me.helpTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.helpTextBox.Location = New System.Drawing.Point(12, 487)
        Me.helpTextBox.Name = "helpTextBox"
        Me.helpTextBox.ReadOnly = True
        Me.helpTextBox.Size = New System.Drawing.Size(448, 100)
        Me.helpTextBox.TabIndex = 18
        Me.helpTextBox.Text = "Справка по редактированию"
        '
        'resPropertiesBtn
        '
        Me.resPropertiesBtn.Location = New System.Drawing.Point(385, 39)
        Me.resPropertiesBtn.Name = "resPropertiesBtn"
        Me.resPropertiesBtn.Size = New System.Drawing.Size(75, 23)
        Me.resPropertiesBtn.TabIndex = 19
        Me.resPropertiesBtn.Text = "Свойства..."
        Me.resPropertiesBtn.UseVisualStyleBackColor = True
        '
        'EditComplexRes
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(472, 599)
        Me.Controls.Add(Me.resPropertiesBtn)
        Me.Controls.Add(Me.virtualCheck)
        Me.Controls.Add(Me.helpTextBox)
        Me.Controls.Add(GroupBox1)
        Me.Controls.Add(Me.nameBox)
        Me.Controls.Add(Label7)
        Me.Controls.Add(Me.Cancel_Button)
        Me.Controls.Add(Me.OK_Button)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditComplexRes"
        Me.Text = "Редактирование составного ресурса"
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        Me.resKindTabs.ResumeLayout(False)
        Me.workResTab.ResumeLayout(False)
        Me.materialResTab.ResumeLayout(False)
        Me.machineResTab.ResumeLayout(False)
        Me.itemResTab.ResumeLayout(False)
        Me.costCenterTab.ResumeLayout(False)
        Me.limitResTab.ResumeLayout(False)
        Me.PaymentResTab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Private WithEvents itemResList As System.Windows.Forms.CheckedListBox
    Private WithEvents resKindTabs As System.Windows.Forms.TabControl
    Private WithEvents costCenterList As System.Windows.Forms.CheckedListBox
    Private WithEvents nameBox As System.Windows.Forms.TextBox
    Private WithEvents fixedExpenseBox As ixlemex.NumberBox
    Private WithEvents productivityBox As ixlemex.NumberBox
    Private WithEvents rateBox As ixlemex.NumberBox
    Private WithEvents correctionBox As ixlemex.NumberBox
    Private WithEvents quantityBox As ixlemex.NumberBox
    Private WithEvents utilizationBox As ixlemex.NumberBox
    Private WithEvents fixedExpenseLabel As System.Windows.Forms.Label
    Private WithEvents quantityLabel As System.Windows.Forms.Label
    Private WithEvents utilizationLabel As System.Windows.Forms.Label
    Private WithEvents productivityLabel As System.Windows.Forms.Label
    Private WithEvents rateLabel As System.Windows.Forms.Label
    Private WithEvents correctionLabel As System.Windows.Forms.Label
    Private WithEvents workResTab As System.Windows.Forms.TabPage
    Private WithEvents materialResTab As System.Windows.Forms.TabPage
    Private WithEvents machineResTab As System.Windows.Forms.TabPage
    Private WithEvents itemResTab As System.Windows.Forms.TabPage
    Private WithEvents costCenterTab As System.Windows.Forms.TabPage
    Private WithEvents addWorkButton As System.Windows.Forms.Button
    Private WithEvents delWorkButton As System.Windows.Forms.Button
    Private WithEvents addMaterialButton As System.Windows.Forms.Button
    Private WithEvents delMaterialButton As System.Windows.Forms.Button
    Private WithEvents delMachineButton As System.Windows.Forms.Button
    Private WithEvents addMachineButton As System.Windows.Forms.Button
    Private WithEvents workResList As System.Windows.Forms.ListBox
    Private WithEvents materialResList As System.Windows.Forms.ListBox
    Private WithEvents machineResList As System.Windows.Forms.ListBox
    Private WithEvents limitResTab As System.Windows.Forms.TabPage
    Private WithEvents limitResList As System.Windows.Forms.CheckedListBox
    Private WithEvents helpTextBox As System.Windows.Forms.RichTextBox
    Private WithEvents virtualCheck As System.Windows.Forms.CheckBox
    Private WithEvents resPropertiesBtn As System.Windows.Forms.Button
    Friend WithEvents PaymentResTab As System.Windows.Forms.TabPage
    Private WithEvents paymentResList As System.Windows.Forms.CheckedListBox

End Class
End Namespace
