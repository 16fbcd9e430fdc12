<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReferenceEditor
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
        Me.cbLookupValue = New System.Windows.Forms.ComboBox()
        Me.cbLookupRef = New System.Windows.Forms.ComboBox()
        Me.cbField = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbTable = New System.Windows.Forms.ComboBox()
        Me.cb = New System.Windows.Forms.CheckBox()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bOk = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 174.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cbLookupValue, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cbLookupRef, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cbField, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cbTable, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cb, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.bOk, 2, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(475, 208)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'cbLookupValue
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbLookupValue, 3)
        Me.cbLookupValue.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLookupValue.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLookupValue.Enabled = False
        Me.cbLookupValue.FormattingEnabled = True
        Me.cbLookupValue.Location = New System.Drawing.Point(177, 111)
        Me.cbLookupValue.Name = "cbLookupValue"
        Me.cbLookupValue.Size = New System.Drawing.Size(295, 21)
        Me.cbLookupValue.TabIndex = 8
        '
        'cbLookupRef
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbLookupRef, 3)
        Me.cbLookupRef.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbLookupRef.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbLookupRef.Enabled = False
        Me.cbLookupRef.FormattingEnabled = True
        Me.cbLookupRef.Location = New System.Drawing.Point(177, 84)
        Me.cbLookupRef.Name = "cbLookupRef"
        Me.cbLookupRef.Size = New System.Drawing.Size(295, 21)
        Me.cbLookupRef.TabIndex = 7
        '
        'cbField
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbField, 3)
        Me.cbField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbField.FormattingEnabled = True
        Me.cbField.Location = New System.Drawing.Point(177, 30)
        Me.cbField.Name = "cbField"
        Me.cbField.Size = New System.Drawing.Size(295, 21)
        Me.cbField.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Таблица справочник:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 27)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Поле справочник:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 27)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Поле справочника для поиска:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(3, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(168, 27)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Поле таблицы для поиска:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbTable
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbTable, 3)
        Me.cbTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTable.FormattingEnabled = True
        Me.cbTable.Location = New System.Drawing.Point(177, 3)
        Me.cbTable.Name = "cbTable"
        Me.cbTable.Size = New System.Drawing.Size(295, 21)
        Me.cbTable.TabIndex = 5
        '
        'cb
        '
        Me.cb.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.cb, 2)
        Me.cb.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cb.Location = New System.Drawing.Point(3, 57)
        Me.cb.Name = "cb"
        Me.cb.Size = New System.Drawing.Size(307, 21)
        Me.cb.TabIndex = 10
        Me.cb.Text = "Настроить подстановку справочника по полю"
        Me.cb.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bCancel.Location = New System.Drawing.Point(397, 184)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 21)
        Me.bCancel.TabIndex = 11
        Me.bCancel.Text = "Отмена"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bOk
        '
        Me.bOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bOk.Location = New System.Drawing.Point(316, 184)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(75, 21)
        Me.bOk.TabIndex = 12
        Me.bOk.Text = "ОК"
        Me.bOk.UseVisualStyleBackColor = True
        '
        'ReferenceEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(475, 208)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "ReferenceEditor"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Редактор справочника"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cbLookupValue As System.Windows.Forms.ComboBox
    Friend WithEvents cbLookupRef As System.Windows.Forms.ComboBox
    Friend WithEvents cbField As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cbTable As System.Windows.Forms.ComboBox
    Friend WithEvents cb As CheckBox
    Friend WithEvents bCancel As Button
    Friend WithEvents bOk As Button
End Class
