<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutProgramControl
    Inherits BaseSettingsControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AboutProgramControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Build = New System.Windows.Forms.Label()
        Me.tbBild = New System.Windows.Forms.TextBox()
        Me.lbVellaNixHeader = New System.Windows.Forms.Label()
        Me.lbVellaNixContent = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Build, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbBild, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lbVellaNixHeader, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lbVellaNixContent, 1, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Build
        '
        resources.ApplyResources(Me.Build, "Build")
        Me.Build.ForeColor = System.Drawing.Color.Maroon
        Me.Build.Name = "Build"
        '
        'tbBild
        '
        resources.ApplyResources(Me.tbBild, "tbBild")
        Me.tbBild.Name = "tbBild"
        Me.tbBild.ReadOnly = True
        '
        'lbVellaNixHeader
        '
        resources.ApplyResources(Me.lbVellaNixHeader, "lbVellaNixHeader")
        Me.TableLayoutPanel1.SetColumnSpan(Me.lbVellaNixHeader, 2)
        Me.lbVellaNixHeader.Name = "lbVellaNixHeader"
        '
        'lbVellaNixContent
        '
        resources.ApplyResources(Me.lbVellaNixContent, "lbVellaNixContent")
        Me.lbVellaNixContent.Name = "lbVellaNixContent"
        '
        'AboutProgramControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "AboutProgramControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Build As System.Windows.Forms.Label
    Friend WithEvents tbBild As System.Windows.Forms.TextBox
    Friend WithEvents lbVellaNixHeader As System.Windows.Forms.Label
    Friend WithEvents lbVellaNixContent As System.Windows.Forms.Label

End Class
