Namespace ResourceBudget
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class EditCostCenter
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.resourceList = New System.Windows.Forms.CheckedListBox()
        Me.centerLabel = New System.Windows.Forms.Label()
        Me.nameBox = New System.Windows.Forms.TextBox()
        Me.componentTabs = New System.Windows.Forms.TabControl()
        Me.resourcesTab = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.utilizationBox = New ixlemex.NumberBox()
        Me.rateBox = New ixlemex.NumberBox()
        Me.limitsTab = New System.Windows.Forms.TabPage()
        Me.limitsList = New System.Windows.Forms.CheckedListBox()
        Me.helpTextBox = New System.Windows.Forms.RichTextBox()
        Me.virtualCheck = New System.Windows.Forms.CheckBox()
        Me.resPropertiesBtn = New System.Windows.Forms.Button()
        TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        TableLayoutPanel1.SuspendLayout()
        Me.componentTabs.SuspendLayout()
        Me.resourcesTab.SuspendLayout()
        Me.limitsTab.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        TableLayoutPanel1.ColumnCount = 2
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50!))
        TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        TableLayoutPanel1.Location = New System.Drawing.Point(12, 386)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 1
        TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
        TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        TableLayoutPanel1.TabIndex = 0
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'resourceList
        '
        Me.resourceList.FormattingEnabled = True
        Me.resourceList.HorizontalScrollbar = True
        Me.resourceList.Location = New System.Drawing.Point(0, 0)
        Me.resourceList.Name = "resourceList"
        Me.resourceList.Size = New System.Drawing.Size(327, 214)
        Me.resourceList.TabIndex = 1
        '
        'centerLabel
        '
        Me.centerLabel.AutoSize = True
        Me.centerLabel.Location = New System.Drawing.Point(12, 16)
        Me.centerLabel.Name = "centerLabel"
        Me.centerLabel.Size = New System.Drawing.Size(109, 13)
        Me.centerLabel.TabIndex = 2
        Me.centerLabel.Text = "Стоимостной центр:"
        '
        'nameBox
        '
        Me.nameBox.Location = New System.Drawing.Point(127, 13)
        Me.nameBox.Name = "nameBox"
        Me.nameBox.ReadOnly = True
        Me.nameBox.Size = New System.Drawing.Size(223, 20)
        Me.nameBox.TabIndex = 4
        '
        'componentTabs
        '
        Me.componentTabs.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.componentTabs.Controls.Add(Me.resourcesTab)
        Me.componentTabs.Controls.Add(Me.limitsTab)
        Me.componentTabs.Location = New System.Drawing.Point(12, 76)
        Me.componentTabs.Name = "componentTabs"
        Me.componentTabs.SelectedIndex = 0
        Me.componentTabs.Size = New System.Drawing.Size(338, 304)
        Me.componentTabs.TabIndex = 5
        '
        'resourcesTab
        '
        Me.resourcesTab.Controls.Add(Me.Label3)
        Me.resourcesTab.Controls.Add(Me.Label2)
        Me.resourcesTab.Controls.Add(Me.utilizationBox)
        Me.resourcesTab.Controls.Add(Me.rateBox)
        Me.resourcesTab.Controls.Add(Me.resourceList)
        Me.resourcesTab.Location = New System.Drawing.Point(4, 22)
        Me.resourcesTab.Name = "resourcesTab"
        Me.resourcesTab.Padding = New System.Windows.Forms.Padding(3)
        Me.resourcesTab.Size = New System.Drawing.Size(330, 278)
        Me.resourcesTab.TabIndex = 0
        Me.resourcesTab.Text = "Входящие ресурсы"
        Me.resourcesTab.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(142, 249)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 13)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "% от стоимости"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(128, 223)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Норма на единицу"
        '
        'utilizationBox
        '
        Me.utilizationBox.Location = New System.Drawing.Point(234, 246)
        Me.utilizationBox.Name = "utilizationBox"
        Me.utilizationBox.Size = New System.Drawing.Size(90, 20)
        Me.utilizationBox.TabIndex = 3
        '
        'rateBox
        '
        Me.rateBox.Location = New System.Drawing.Point(234, 220)
        Me.rateBox.Name = "rateBox"
        Me.rateBox.Size = New System.Drawing.Size(90, 20)
        Me.rateBox.TabIndex = 2
        '
        'limitsTab
        '
        Me.limitsTab.Controls.Add(Me.limitsList)
        Me.limitsTab.Location = New System.Drawing.Point(4, 22)
        Me.limitsTab.Name = "limitsTab"
        Me.limitsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.limitsTab.Size = New System.Drawing.Size(330, 278)
        Me.limitsTab.TabIndex = 1
        Me.limitsTab.Text = "Лимиты финансирования"
        Me.limitsTab.UseVisualStyleBackColor = True
        '
        'limitsList
        '
        Me.limitsList.CheckOnClick = True
        Me.limitsList.FormattingEnabled = True
        Me.limitsList.HorizontalScrollbar = True
        Me.limitsList.Location = New System.Drawing.Point(0, 0)
        Me.limitsList.Name = "limitsList"
        Me.limitsList.Size = New System.Drawing.Size(327, 259)
        Me.limitsList.TabIndex = 0
        '
        'helpTextBox
        '
        Me.helpTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left),System.Windows.Forms.AnchorStyles)
        Me.helpTextBox.Location = New System.Drawing.Point(12, 422)
        Me.helpTextBox.Name = "helpTextBox"
        Me.helpTextBox.ReadOnly = True
        Me.helpTextBox.Size = New System.Drawing.Size(338, 100)
        Me.helpTextBox.TabIndex = 6
        Me.helpTextBox.Text = "Справка по редактированию"
        '
        'virtualCheck
        '
        Me.virtualCheck.AutoSize = True
        Me.virtualCheck.Location = New System.Drawing.Point(127, 39)
        Me.virtualCheck.Name = "virtualCheck"
        Me.virtualCheck.Size = New System.Drawing.Size(131, 17)
        Me.virtualCheck.TabIndex = 14
        Me.virtualCheck.Text = "Виртуальный ресурс"
        Me.virtualCheck.UseVisualStyleBackColor = True
        '
        'resPropertiesBtn
        '
        Me.resPropertiesBtn.Location = New System.Drawing.Point(275, 39)
        Me.resPropertiesBtn.Name = "resPropertiesBtn"
        Me.resPropertiesBtn.Size = New System.Drawing.Size(75, 23)
        Me.resPropertiesBtn.TabIndex = 15
        Me.resPropertiesBtn.Text = "Свойства..."
        Me.resPropertiesBtn.UseVisualStyleBackColor = True
        '
        'EditCostCenter
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(362, 534)
        Me.Controls.Add(Me.resPropertiesBtn)
        Me.Controls.Add(Me.virtualCheck)
        Me.Controls.Add(Me.helpTextBox)
        Me.Controls.Add(Me.componentTabs)
        Me.Controls.Add(Me.nameBox)
        Me.Controls.Add(Me.centerLabel)
        Me.Controls.Add(TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditCostCenter"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Редактирование стоимостного центра"
        TableLayoutPanel1.ResumeLayout(False)
        Me.componentTabs.ResumeLayout(False)
        Me.resourcesTab.ResumeLayout(False)
        Me.resourcesTab.PerformLayout()
        Me.limitsTab.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Private WithEvents resourceList As System.Windows.Forms.CheckedListBox
    Private WithEvents nameBox As System.Windows.Forms.TextBox
    Private WithEvents componentTabs As System.Windows.Forms.TabControl
    Private WithEvents resourcesTab As System.Windows.Forms.TabPage
    Private WithEvents limitsTab As System.Windows.Forms.TabPage
    Private WithEvents limitsList As System.Windows.Forms.CheckedListBox
    Private WithEvents Label3 As System.Windows.Forms.Label
    Private WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents rateBox As ixlemex.NumberBox
    Private WithEvents utilizationBox As ixlemex.NumberBox
    Private WithEvents centerLabel As System.Windows.Forms.Label
    Private WithEvents helpTextBox As System.Windows.Forms.RichTextBox
    Private WithEvents virtualCheck As System.Windows.Forms.CheckBox
    Private WithEvents resPropertiesBtn As System.Windows.Forms.Button

End Class
End Namespace
