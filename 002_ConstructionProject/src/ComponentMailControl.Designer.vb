<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ComponentMailControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ComponentMailControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.MailingGroup = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.smtpEmail = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.smtpHost = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.smtpPassword = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.smtpPort = New System.Windows.Forms.TextBox()
        Me.smtpUser = New System.Windows.Forms.TextBox()
        Me.smtpSsl = New System.Windows.Forms.CheckBox()
        Me.smtpAutorization = New System.Windows.Forms.CheckBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.imapSsl = New System.Windows.Forms.CheckBox()
        Me.imapPassword = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.imapHost = New System.Windows.Forms.TextBox()
        Me.imapUser = New System.Windows.Forms.TextBox()
        Me.imapPort = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.pop3Ssl = New System.Windows.Forms.CheckBox()
        Me.pop3Host = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.incomingDocsFolder = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.pop3User = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.pop3Password = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.pop3Port = New System.Windows.Forms.TextBox()
        Me.selectIncDocsFolder = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.MailingGroup.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.MailingGroup, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox9, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'MailingGroup
        '
        Me.MailingGroup.Controls.Add(Me.TableLayoutPanel2)
        resources.ApplyResources(Me.MailingGroup, "MailingGroup")
        Me.MailingGroup.Name = "MailingGroup"
        Me.MailingGroup.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Label44, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.smtpEmail, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label74, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.smtpHost, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label73, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.smtpPassword, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label45, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label72, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.smtpPort, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.smtpUser, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.smtpSsl, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.smtpAutorization, 3, 1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'smtpEmail
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.smtpEmail, 2)
        resources.ApplyResources(Me.smtpEmail, "smtpEmail")
        Me.smtpEmail.Name = "smtpEmail"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.TableLayoutPanel2.SetColumnSpan(Me.Label74, 2)
        Me.Label74.Name = "Label74"
        '
        'smtpHost
        '
        resources.ApplyResources(Me.smtpHost, "smtpHost")
        Me.smtpHost.Name = "smtpHost"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'smtpPassword
        '
        resources.ApplyResources(Me.smtpPassword, "smtpPassword")
        Me.smtpPassword.Name = "smtpPassword"
        Me.smtpPassword.UseSystemPasswordChar = True
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        '
        'smtpPort
        '
        resources.ApplyResources(Me.smtpPort, "smtpPort")
        Me.smtpPort.Name = "smtpPort"
        '
        'smtpUser
        '
        resources.ApplyResources(Me.smtpUser, "smtpUser")
        Me.smtpUser.Name = "smtpUser"
        '
        'smtpSsl
        '
        resources.ApplyResources(Me.smtpSsl, "smtpSsl")
        Me.smtpSsl.Name = "smtpSsl"
        Me.smtpSsl.UseVisualStyleBackColor = True
        '
        'smtpAutorization
        '
        resources.ApplyResources(Me.smtpAutorization, "smtpAutorization")
        Me.TableLayoutPanel2.SetColumnSpan(Me.smtpAutorization, 2)
        Me.smtpAutorization.Name = "smtpAutorization"
        Me.smtpAutorization.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel3)
        resources.ApplyResources(Me.GroupBox9, "GroupBox9")
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.TabStop = False
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.Label97, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.imapSsl, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.imapPassword, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label94, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label96, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.Label95, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.imapHost, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.imapUser, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.imapPort, 1, 1)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.Name = "Label97"
        '
        'imapSsl
        '
        resources.ApplyResources(Me.imapSsl, "imapSsl")
        Me.imapSsl.Name = "imapSsl"
        Me.imapSsl.UseVisualStyleBackColor = True
        '
        'imapPassword
        '
        resources.ApplyResources(Me.imapPassword, "imapPassword")
        Me.imapPassword.Name = "imapPassword"
        Me.imapPassword.UseSystemPasswordChar = True
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.Name = "Label94"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.Name = "Label96"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.Name = "Label95"
        '
        'imapHost
        '
        resources.ApplyResources(Me.imapHost, "imapHost")
        Me.imapHost.Name = "imapHost"
        '
        'imapUser
        '
        resources.ApplyResources(Me.imapUser, "imapUser")
        Me.imapUser.Name = "imapUser"
        '
        'imapPort
        '
        resources.ApplyResources(Me.imapPort, "imapPort")
        Me.imapPort.Name = "imapPort"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel4)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Label79, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.pop3Ssl, 2, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.pop3Host, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label77, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.incomingDocsFolder, 2, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label75, 2, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.pop3User, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label78, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.pop3Password, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label76, 1, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.pop3Port, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.selectIncDocsFolder, 3, 1)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        '
        'pop3Ssl
        '
        resources.ApplyResources(Me.pop3Ssl, "pop3Ssl")
        Me.TableLayoutPanel4.SetColumnSpan(Me.pop3Ssl, 3)
        Me.pop3Ssl.Name = "pop3Ssl"
        Me.pop3Ssl.UseVisualStyleBackColor = True
        '
        'pop3Host
        '
        resources.ApplyResources(Me.pop3Host, "pop3Host")
        Me.pop3Host.Name = "pop3Host"
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        '
        'incomingDocsFolder
        '
        resources.ApplyResources(Me.incomingDocsFolder, "incomingDocsFolder")
        Me.incomingDocsFolder.Name = "incomingDocsFolder"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        '
        'pop3User
        '
        resources.ApplyResources(Me.pop3User, "pop3User")
        Me.pop3User.Name = "pop3User"
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        '
        'pop3Password
        '
        resources.ApplyResources(Me.pop3Password, "pop3Password")
        Me.pop3Password.Name = "pop3Password"
        Me.pop3Password.UseSystemPasswordChar = True
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        '
        'pop3Port
        '
        resources.ApplyResources(Me.pop3Port, "pop3Port")
        Me.pop3Port.Name = "pop3Port"
        '
        'selectIncDocsFolder
        '
        resources.ApplyResources(Me.selectIncDocsFolder, "selectIncDocsFolder")
        Me.selectIncDocsFolder.Name = "selectIncDocsFolder"
        Me.selectIncDocsFolder.UseVisualStyleBackColor = True
        '
        'ComponentMailControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ComponentMailControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.MailingGroup.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents MailingGroup As GroupBox
    Friend WithEvents Label74 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label72 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents smtpEmail As TextBox
    Friend WithEvents smtpPassword As TextBox
    Friend WithEvents smtpAutorization As CheckBox
    Friend WithEvents smtpSsl As CheckBox
    Friend WithEvents smtpUser As TextBox
    Friend WithEvents smtpPort As TextBox
    Friend WithEvents smtpHost As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents pop3Ssl As CheckBox
    Friend WithEvents selectIncDocsFolder As Button
    Friend WithEvents Label75 As Label
    Friend WithEvents incomingDocsFolder As TextBox
    Friend WithEvents Label76 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label79 As Label
    Friend WithEvents pop3Password As TextBox
    Friend WithEvents pop3User As TextBox
    Friend WithEvents pop3Port As TextBox
    Friend WithEvents pop3Host As TextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents Label96 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents Label95 As Label
    Friend WithEvents imapPassword As TextBox
    Friend WithEvents imapSsl As CheckBox
    Friend WithEvents imapUser As TextBox
    Friend WithEvents imapPort As TextBox
    Friend WithEvents Label97 As Label
    Friend WithEvents imapHost As TextBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
End Class
