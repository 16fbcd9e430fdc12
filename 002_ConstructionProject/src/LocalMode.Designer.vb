<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LocalMode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LocalMode))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btn_tryAgain = New System.Windows.Forms.Button()
        Me.btn_localMode = New System.Windows.Forms.Button()
        Me.btn_more = New System.Windows.Forms.Button()
        Me.tb_error = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_tryAgain, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_localMode, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_more, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_error, 0, 2)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 4)
        Me.Label1.Name = "Label1"
        '
        'btn_tryAgain
        '
        Me.btn_tryAgain.AccessibleDescription = Nothing
        Me.btn_tryAgain.AccessibleName = Nothing
        resources.ApplyResources(Me.btn_tryAgain, "btn_tryAgain")
        Me.btn_tryAgain.BackgroundImage = Nothing
        Me.btn_tryAgain.Font = Nothing
        Me.btn_tryAgain.Name = "btn_tryAgain"
        Me.btn_tryAgain.UseVisualStyleBackColor = True
        '
        'btn_localMode
        '
        Me.btn_localMode.AccessibleDescription = Nothing
        Me.btn_localMode.AccessibleName = Nothing
        resources.ApplyResources(Me.btn_localMode, "btn_localMode")
        Me.btn_localMode.BackgroundImage = Nothing
        Me.btn_localMode.Font = Nothing
        Me.btn_localMode.Name = "btn_localMode"
        Me.btn_localMode.UseVisualStyleBackColor = True
        '
        'btn_more
        '
        Me.btn_more.AccessibleDescription = Nothing
        Me.btn_more.AccessibleName = Nothing
        resources.ApplyResources(Me.btn_more, "btn_more")
        Me.btn_more.BackgroundImage = Nothing
        Me.btn_more.Font = Nothing
        Me.btn_more.Name = "btn_more"
        Me.btn_more.UseVisualStyleBackColor = True
        '
        'tb_error
        '
        Me.tb_error.AccessibleDescription = Nothing
        Me.tb_error.AccessibleName = Nothing
        resources.ApplyResources(Me.tb_error, "tb_error")
        Me.tb_error.BackgroundImage = Nothing
        Me.TableLayoutPanel1.SetColumnSpan(Me.tb_error, 4)
        Me.tb_error.Font = Nothing
        Me.tb_error.Name = "tb_error"
        Me.tb_error.ReadOnly = True
        '
        'LocalMode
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
        Me.Name = "LocalMode"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn_tryAgain As System.Windows.Forms.Button
    Friend WithEvents btn_localMode As System.Windows.Forms.Button
    Friend WithEvents btn_more As System.Windows.Forms.Button
    Friend WithEvents tb_error As System.Windows.Forms.TextBox
End Class
