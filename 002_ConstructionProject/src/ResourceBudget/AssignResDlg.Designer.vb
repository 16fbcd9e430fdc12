Namespace ResourceBudget
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AssignResDlg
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.workLabel = New System.Windows.Forms.Label()
        Me.workBox = New System.Windows.Forms.TextBox()
        Me.workPanel = New System.Windows.Forms.Panel()
        Me.resourcesView = New System.Windows.Forms.ListView()
        Me.CodeCol = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.NameCol = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.resFilterInput = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.resKindSelect = New System.Windows.Forms.ComboBox()
        Me.filterTipText = New System.Windows.Forms.Label()
        Me.resKindPanel = New System.Windows.Forms.Panel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.workPanel.SuspendLayout()
        Me.resKindPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(286, 279)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'workLabel
        '
        Me.workLabel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.workLabel.Location = New System.Drawing.Point(2, 6)
        Me.workLabel.Name = "workLabel"
        Me.workLabel.Size = New System.Drawing.Size(82, 13)
        Me.workLabel.TabIndex = 3
        Me.workLabel.Text = "Трудозатраты:"
        Me.workLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'workBox
        '
        Me.workBox.Location = New System.Drawing.Point(90, 3)
        Me.workBox.Name = "workBox"
        Me.workBox.Size = New System.Drawing.Size(67, 20)
        Me.workBox.TabIndex = 4
        '
        'workPanel
        '
        Me.workPanel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.workPanel.Controls.Add(Me.workLabel)
        Me.workPanel.Controls.Add(Me.workBox)
        Me.workPanel.Location = New System.Drawing.Point(12, 277)
        Me.workPanel.Name = "workPanel"
        Me.workPanel.Size = New System.Drawing.Size(177, 30)
        Me.workPanel.TabIndex = 5
        '
        'resourcesView
        '
        Me.resourcesView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resourcesView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.CodeCol, Me.NameCol})
        Me.resourcesView.FullRowSelect = True
        Me.resourcesView.HideSelection = False
        Me.resourcesView.Location = New System.Drawing.Point(12, 72)
        Me.resourcesView.Name = "resourcesView"
        Me.resourcesView.Size = New System.Drawing.Size(417, 199)
        Me.resourcesView.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.resourcesView.TabIndex = 6
        Me.resourcesView.UseCompatibleStateImageBehavior = False
        Me.resourcesView.View = System.Windows.Forms.View.Details
        '
        'CodeCol
        '
        Me.CodeCol.Text = "Код ресурса"
        Me.CodeCol.Width = 130
        '
        'NameCol
        '
        Me.NameCol.Text = "Имя ресурса"
        Me.NameCol.Width = 260
        '
        'resFilterInput
        '
        Me.resFilterInput.Location = New System.Drawing.Point(12, 46)
        Me.resFilterInput.Name = "resFilterInput"
        Me.resFilterInput.Size = New System.Drawing.Size(417, 20)
        Me.resFilterInput.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Вид ресурса:"
        '
        'resKindSelect
        '
        Me.resKindSelect.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resKindSelect.FormattingEnabled = True
        Me.resKindSelect.Location = New System.Drawing.Point(82, 3)
        Me.resKindSelect.Name = "resKindSelect"
        Me.resKindSelect.Size = New System.Drawing.Size(121, 21)
        Me.resKindSelect.Sorted = True
        Me.resKindSelect.TabIndex = 10
        '
        'filterTipText
        '
        Me.filterTipText.BackColor = System.Drawing.SystemColors.Window
        Me.filterTipText.Enabled = False
        Me.filterTipText.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.filterTipText.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.filterTipText.Location = New System.Drawing.Point(15, 48)
        Me.filterTipText.Name = "filterTipText"
        Me.filterTipText.Size = New System.Drawing.Size(223, 13)
        Me.filterTipText.TabIndex = 11
        Me.filterTipText.Text = "Введите часть названия или кода ресурса"
        '
        'resKindPanel
        '
        Me.resKindPanel.Controls.Add(Me.Label1)
        Me.resKindPanel.Controls.Add(Me.resKindSelect)
        Me.resKindPanel.Location = New System.Drawing.Point(12, 12)
        Me.resKindPanel.Name = "resKindPanel"
        Me.resKindPanel.Size = New System.Drawing.Size(417, 28)
        Me.resKindPanel.TabIndex = 12
        Me.resKindPanel.Visible = False
        '
        'AssignResDlg
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(444, 312)
        Me.Controls.Add(Me.resKindPanel)
        Me.Controls.Add(Me.filterTipText)
        Me.Controls.Add(Me.resFilterInput)
        Me.Controls.Add(Me.resourcesView)
        Me.Controls.Add(Me.workPanel)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(460, 250)
        Me.Name = "AssignResDlg"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Назначение ресурса на задачу"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.workPanel.ResumeLayout(False)
        Me.workPanel.PerformLayout()
        Me.resKindPanel.ResumeLayout(False)
        Me.resKindPanel.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Private WithEvents workBox As TextBox
    Private WithEvents workPanel As Panel
    Friend WithEvents CodeCol As ColumnHeader
    Friend WithEvents NameCol As ColumnHeader
    Friend WithEvents resourcesView As ListView
    Friend WithEvents resFilterInput As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents resKindSelect As ComboBox
    Friend WithEvents filterTipText As Label
    Private WithEvents resKindPanel As Panel
    Private WithEvents workLabel As Label
End Class
End Namespace
