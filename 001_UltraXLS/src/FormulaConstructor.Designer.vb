<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormulaConstructor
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
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bSave = New System.Windows.Forms.Button()
        Me.tbFormula = New System.Windows.Forms.TextBox()
        Me.cbScheme = New System.Windows.Forms.ComboBox()
        Me.cbSchemeField = New System.Windows.Forms.ComboBox()
        Me.bAddField = New System.Windows.Forms.Button()
        Me.cbIsGroup = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 227.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.bSave, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tbFormula, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbScheme, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbSchemeField, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.bAddField, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbIsGroup, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(606, 121)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'bCancel
        '
        Me.bCancel.Location = New System.Drawing.Point(528, 97)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 21)
        Me.bCancel.TabIndex = 1
        Me.bCancel.Text = "Отмена"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bSave
        '
        Me.bSave.Location = New System.Drawing.Point(447, 97)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(75, 21)
        Me.bSave.TabIndex = 2
        Me.bSave.Text = "Сохранить"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'tbFormula
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbFormula, 4)
        Me.tbFormula.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbFormula.Location = New System.Drawing.Point(3, 3)
        Me.tbFormula.Name = "tbFormula"
        Me.tbFormula.Size = New System.Drawing.Size(600, 20)
        Me.tbFormula.TabIndex = 5
        Me.tbFormula.Text = "="
        '
        'cbScheme
        '
        Me.cbScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbScheme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbScheme.FormattingEnabled = True
        Me.cbScheme.Location = New System.Drawing.Point(3, 30)
        Me.cbScheme.Name = "cbScheme"
        Me.cbScheme.Size = New System.Drawing.Size(221, 21)
        Me.cbScheme.TabIndex = 7
        '
        'cbSchemeField
        '
        Me.cbSchemeField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbSchemeField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbSchemeField.FormattingEnabled = True
        Me.cbSchemeField.Location = New System.Drawing.Point(230, 30)
        Me.cbSchemeField.Name = "cbSchemeField"
        Me.cbSchemeField.Size = New System.Drawing.Size(211, 21)
        Me.cbSchemeField.TabIndex = 8
        '
        'bAddField
        '
        Me.bAddField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bAddField.Location = New System.Drawing.Point(528, 30)
        Me.bAddField.Name = "bAddField"
        Me.bAddField.Size = New System.Drawing.Size(75, 21)
        Me.bAddField.TabIndex = 6
        Me.bAddField.Text = "Добавить"
        Me.bAddField.UseVisualStyleBackColor = True
        '
        'cbIsGroup
        '
        Me.cbIsGroup.AutoSize = True
        Me.cbIsGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbIsGroup.Location = New System.Drawing.Point(447, 30)
        Me.cbIsGroup.Name = "cbIsGroup"
        Me.cbIsGroup.Size = New System.Drawing.Size(75, 21)
        Me.cbIsGroup.TabIndex = 9
        Me.cbIsGroup.Text = "ГРУППА"
        Me.cbIsGroup.UseVisualStyleBackColor = True
        '
        'FormulaConstructor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(606, 121)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "FormulaConstructor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Конструктор формул"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents tbFormula As System.Windows.Forms.TextBox
    Friend WithEvents bAddField As System.Windows.Forms.Button
    Friend WithEvents cbScheme As System.Windows.Forms.ComboBox
    Friend WithEvents cbSchemeField As System.Windows.Forms.ComboBox
    Friend WithEvents cbIsGroup As System.Windows.Forms.CheckBox
End Class
