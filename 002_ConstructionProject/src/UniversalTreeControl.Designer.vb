<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UniversalTreeControl
    Inherits System.Windows.Forms.UserControl

    'UserControl переопределяет метод Dispose для очистки списка компонентов.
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
        Me.UtC_TreeControl1 = New ConstructionProject.UTC_TreeControl()
        Me.tbSearch = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.UtC_TreeControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbSearch, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(625, 578)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'UtC_TreeControl1
        '
        Me.UtC_TreeControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.UtC_TreeControl1.Location = New System.Drawing.Point(3, 38)
        Me.UtC_TreeControl1.Name = "UtC_TreeControl1"
        Me.UtC_TreeControl1.Size = New System.Drawing.Size(619, 537)
        Me.UtC_TreeControl1.TabIndex = 0
        '
        'tbSearch
        '
        Me.tbSearch.Location = New System.Drawing.Point(3, 3)
        Me.tbSearch.Name = "tbSearch"
        Me.tbSearch.Size = New System.Drawing.Size(619, 22)
        Me.tbSearch.TabIndex = 1
        '
        'UniversalTreeControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "UniversalTreeControl"
        Me.Size = New System.Drawing.Size(625, 578)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents UtC_TreeControl1 As ConstructionProject.UTC_TreeControl
    Friend WithEvents tbSearch As System.Windows.Forms.TextBox

End Class
