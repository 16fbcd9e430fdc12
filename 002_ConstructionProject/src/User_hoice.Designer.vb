<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserСhoice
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserСhoice))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbLogin = New System.Windows.Forms.TextBox()
        Me.tbPassword = New System.Windows.Forms.TextBox()
        Me.bOk = New System.Windows.Forms.Button()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbLogin, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbPassword, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.bOk, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 6, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'tbLogin
        '
        resources.ApplyResources(Me.tbLogin, "tbLogin")
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbLogin, 6)
        Me.tbLogin.Name = "tbLogin"
        '
        'tbPassword
        '
        resources.ApplyResources(Me.tbPassword, "tbPassword")
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbPassword, 6)
        Me.tbPassword.Name = "tbPassword"
        '
        'bOk
        '
        resources.ApplyResources(Me.bOk, "bOk")
        Me.TableLayoutPanel1.SetColumnSpan(Me.bOk, 2)
        Me.bOk.Name = "bOk"
        Me.bOk.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        resources.ApplyResources(Me.bCancel, "bCancel")
        Me.bCancel.Name = "bCancel"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'UserСhoice
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "UserСhoice"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents tbLogin As TextBox
    Friend WithEvents bCancel As Button
    Friend WithEvents bOk As Button
    Friend WithEvents tbPassword As TextBox
End Class
