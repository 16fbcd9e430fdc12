<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ActivationRequest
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
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivationRequest))
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.Label2 = New System.Windows.Forms.Label()
		Me.Label3 = New System.Windows.Forms.Label()
		Me.Label4 = New System.Windows.Forms.Label()
		Me.Label5 = New System.Windows.Forms.Label()
		Me.tbCompany = New System.Windows.Forms.TextBox()
		Me.tbUserName = New System.Windows.Forms.TextBox()
		Me.tbPhone = New System.Windows.Forms.TextBox()
		Me.tbEmail = New System.Windows.Forms.TextBox()
		Me.tbIDComp = New System.Windows.Forms.TextBox()
		Me.bCancel = New System.Windows.Forms.Button()
		Me.bOk = New System.Windows.Forms.Button()
		Me.Label6_info = New System.Windows.Forms.Label()
		Me.TableLayoutPanel1.SuspendLayout()
		Me.SuspendLayout()
		'
		'TableLayoutPanel1
		'
		resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
		Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.tbCompany, 1, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.tbUserName, 1, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.tbPhone, 1, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.tbEmail, 1, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.tbIDComp, 1, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 3, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.bOk, 2, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.Label6_info, 1, 5)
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
		'Label5
		'
		resources.ApplyResources(Me.Label5, "Label5")
		Me.Label5.Name = "Label5"
		'
		'tbCompany
		'
		resources.ApplyResources(Me.tbCompany, "tbCompany")
		Me.TableLayoutPanel1.SetColumnSpan(Me.tbCompany, 3)
		Me.tbCompany.Name = "tbCompany"
		'
		'tbUserName
		'
		resources.ApplyResources(Me.tbUserName, "tbUserName")
		Me.TableLayoutPanel1.SetColumnSpan(Me.tbUserName, 3)
		Me.tbUserName.Name = "tbUserName"
		'
		'tbPhone
		'
		resources.ApplyResources(Me.tbPhone, "tbPhone")
		Me.TableLayoutPanel1.SetColumnSpan(Me.tbPhone, 3)
		Me.tbPhone.Name = "tbPhone"
		'
		'tbEmail
		'
		resources.ApplyResources(Me.tbEmail, "tbEmail")
		Me.TableLayoutPanel1.SetColumnSpan(Me.tbEmail, 3)
		Me.tbEmail.Name = "tbEmail"
		'
		'tbIDComp
		'
		resources.ApplyResources(Me.tbIDComp, "tbIDComp")
		Me.TableLayoutPanel1.SetColumnSpan(Me.tbIDComp, 3)
		Me.tbIDComp.Name = "tbIDComp"
		Me.tbIDComp.ReadOnly = True
		'
		'bCancel
		'
		resources.ApplyResources(Me.bCancel, "bCancel")
		Me.bCancel.Name = "bCancel"
		Me.bCancel.UseVisualStyleBackColor = True
		'
		'bOk
		'
		resources.ApplyResources(Me.bOk, "bOk")
		Me.bOk.Name = "bOk"
		Me.bOk.UseVisualStyleBackColor = True
		'
		'Label6_info
		'
		resources.ApplyResources(Me.Label6_info, "Label6_info")
		Me.TableLayoutPanel1.SetColumnSpan(Me.Label6_info, 3)
		Me.Label6_info.Name = "Label6_info"
		'
		'ActivationRequest
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.TableLayoutPanel1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "ActivationRequest"
		Me.TableLayoutPanel1.ResumeLayout(False)
		Me.TableLayoutPanel1.PerformLayout()
		Me.ResumeLayout(False)

	End Sub

	Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
	Friend WithEvents Label1 As Label
	Friend WithEvents Label2 As Label
	Friend WithEvents Label3 As Label
	Friend WithEvents Label4 As Label
	Friend WithEvents Label5 As Label
	Friend WithEvents tbCompany As TextBox
	Friend WithEvents tbUserName As TextBox
	Friend WithEvents tbPhone As TextBox
	Friend WithEvents tbEmail As TextBox
	Friend WithEvents tbIDComp As TextBox
	Friend WithEvents bCancel As Button
	Friend WithEvents bOk As Button
	Friend WithEvents Label6_info As Label
End Class
