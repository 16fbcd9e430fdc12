<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProxyControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProxyControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbIsUseProxy = New System.Windows.Forms.CheckBox()
        Me.gbProxySettings = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbLogin = New System.Windows.Forms.TextBox()
        Me.tbPassword = New System.Windows.Forms.TextBox()
        Me.tbIP = New System.Windows.Forms.TextBox()
        Me.tbPort = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbProxySettings.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.cbIsUseProxy, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gbProxySettings, 0, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'cbIsUseProxy
        '
        resources.ApplyResources(Me.cbIsUseProxy, "cbIsUseProxy")
        Me.cbIsUseProxy.Name = "cbIsUseProxy"
        Me.cbIsUseProxy.UseVisualStyleBackColor = True
        '
        'gbProxySettings
        '
        Me.gbProxySettings.Controls.Add(Me.TableLayoutPanel2)
        resources.ApplyResources(Me.gbProxySettings, "gbProxySettings")
        Me.gbProxySettings.Name = "gbProxySettings"
        Me.gbProxySettings.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.tbLogin, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.tbPassword, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.tbIP, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.tbPort, 3, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'tbLogin
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.tbLogin, 3)
        resources.ApplyResources(Me.tbLogin, "tbLogin")
        Me.tbLogin.Name = "tbLogin"
        '
        'tbPassword
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.tbPassword, 3)
        resources.ApplyResources(Me.tbPassword, "tbPassword")
        Me.tbPassword.Name = "tbPassword"
        '
        'tbIP
        '
        resources.ApplyResources(Me.tbIP, "tbIP")
        Me.tbIP.Name = "tbIP"
        '
        'tbPort
        '
        resources.ApplyResources(Me.tbPort, "tbPort")
        Me.tbPort.Name = "tbPort"
        '
        'ProxyControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ProxyControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gbProxySettings.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cbIsUseProxy As System.Windows.Forms.CheckBox
    Friend WithEvents gbProxySettings As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tbLogin As System.Windows.Forms.TextBox
    Friend WithEvents tbPassword As System.Windows.Forms.TextBox
    Friend WithEvents tbIP As System.Windows.Forms.TextBox
    Friend WithEvents tbPort As System.Windows.Forms.TextBox

End Class
