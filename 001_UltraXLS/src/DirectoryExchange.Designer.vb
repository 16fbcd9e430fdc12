<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DirectoryExchange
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
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbDirectoryExchange = New System.Windows.Forms.TextBox()
        Me.bChangeDirectoryExchange = New System.Windows.Forms.Button()
        Me.bSave = New System.Windows.Forms.Button()
        Me.folderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbDirectoryExchange, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bChangeDirectoryExchange, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bSave, 2, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(359, 79)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 27)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Каталог обмена:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbDirectoryExchange
        '
        Me.tbDirectoryExchange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbDirectoryExchange.Location = New System.Drawing.Point(103, 3)
        Me.tbDirectoryExchange.Name = "tbDirectoryExchange"
        Me.tbDirectoryExchange.ReadOnly = True
        Me.tbDirectoryExchange.Size = New System.Drawing.Size(172, 20)
        Me.tbDirectoryExchange.TabIndex = 5
        '
        'bChangeDirectoryExchange
        '
        Me.bChangeDirectoryExchange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bChangeDirectoryExchange.Location = New System.Drawing.Point(281, 3)
        Me.bChangeDirectoryExchange.Name = "bChangeDirectoryExchange"
        Me.bChangeDirectoryExchange.Size = New System.Drawing.Size(75, 21)
        Me.bChangeDirectoryExchange.TabIndex = 6
        Me.bChangeDirectoryExchange.Text = "Изменить"
        Me.bChangeDirectoryExchange.UseVisualStyleBackColor = True
        '
        'bSave
        '
        Me.bSave.Location = New System.Drawing.Point(281, 55)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(75, 20)
        Me.bSave.TabIndex = 7
        Me.bSave.Text = "Сохранить"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'DirectoryExchange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(359, 79)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "DirectoryExchange"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Каталог обмена"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents tbDirectoryExchange As TextBox
    Friend WithEvents bChangeDirectoryExchange As Button
    Friend WithEvents bSave As Button
    Friend WithEvents folderDialog As FolderBrowserDialog
End Class
