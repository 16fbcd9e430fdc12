<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConnectErrorDialog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ConnectErrorDialog))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.bCancel = New System.Windows.Forms.Button
        Me.bOk = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProxyControl1 = New ProxyControl
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bOk, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ProxyControl1, 0, 1)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'bCancel
        '
        Me.bCancel.AccessibleDescription = Nothing
        Me.bCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.bCancel, "bCancel")
        Me.bCancel.BackgroundImage = Nothing
        Me.bCancel.Font = Nothing
        Me.bCancel.Name = "bCancel"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bOk
        '
        Me.bOk.AccessibleDescription = Nothing
        Me.bOk.AccessibleName = Nothing
        resources.ApplyResources(Me.bOk, "bOk")
        Me.bOk.BackgroundImage = Nothing
        Me.bOk.Font = Nothing
        Me.bOk.Name = "bOk"
        Me.bOk.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'ProxyControl1
        '
        Me.ProxyControl1.AccessibleDescription = Nothing
        Me.ProxyControl1.AccessibleName = Nothing
        resources.ApplyResources(Me.ProxyControl1, "ProxyControl1")
        Me.ProxyControl1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.SetColumnSpan(Me.ProxyControl1, 3)
        Me.ProxyControl1.Font = Nothing
        Me.ProxyControl1.Name = "ProxyControl1"
        '
        'ConnectErrorDialog
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConnectErrorDialog"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProxyControl1 As ProxyControl
End Class
