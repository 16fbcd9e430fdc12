<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationRequestCP
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivationRequestCP))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tbPhone = New System.Windows.Forms.TextBox()
        Me.tbEmail = New System.Windows.Forms.TextBox()
        Me.tbUserName = New System.Windows.Forms.TextBox()
        Me.tbCompany = New System.Windows.Forms.TextBox()
        Me.Label3_AdminPhone = New System.Windows.Forms.Label()
        Me.Label4_AdminEmail = New System.Windows.Forms.Label()
        Me.Label2_UserName = New System.Windows.Forms.Label()
        Me.Label1_Company = New System.Windows.Forms.Label()
        Me.Label6_Email_P = New System.Windows.Forms.Label()
        Me.tbEmail_P = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButton1_Per = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_Ent = New System.Windows.Forms.RadioButton()
        Me.tb_Pwd_P = New System.Windows.Forms.TextBox()
        Me.Label8_Pwd_P = New System.Windows.Forms.Label()
        Me.tbIDComp = New System.Windows.Forms.TextBox()
        Me.Label1_LicExpDate = New System.Windows.Forms.Label()
        Me.Label_P_Info = New System.Windows.Forms.Label()
        Me.Label_P_TotalLicQnt = New System.Windows.Forms.Label()
        Me.Label_C_TotalLicQnt = New System.Windows.Forms.Label()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bOk = New System.Windows.Forms.Button()
        Me.bt_PLicManage = New System.Windows.Forms.Button()
        Me.bt_ChPwd = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.tbPhone, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.tbEmail, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tbUserName, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tbCompany, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3_AdminPhone, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4_AdminEmail, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2_UserName, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1_Company, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6_Email_P, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tbEmail_P, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton1_Per, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RadioButton2_Ent, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_Pwd_P, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8_Pwd_P, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.tbIDComp, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1_LicExpDate, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_P_Info, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_P_TotalLicQnt, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_C_TotalLicQnt, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.bOk, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_PLicManage, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_ChPwd, 0, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'tbPhone
        '
        resources.ApplyResources(Me.tbPhone, "tbPhone")
        Me.tbPhone.Name = "tbPhone"
        '
        'tbEmail
        '
        resources.ApplyResources(Me.tbEmail, "tbEmail")
        Me.tbEmail.Name = "tbEmail"
        '
        'tbUserName
        '
        resources.ApplyResources(Me.tbUserName, "tbUserName")
        Me.tbUserName.Name = "tbUserName"
        '
        'tbCompany
        '
        resources.ApplyResources(Me.tbCompany, "tbCompany")
        Me.tbCompany.Name = "tbCompany"
        '
        'Label3_AdminPhone
        '
        resources.ApplyResources(Me.Label3_AdminPhone, "Label3_AdminPhone")
        Me.Label3_AdminPhone.Name = "Label3_AdminPhone"
        '
        'Label4_AdminEmail
        '
        resources.ApplyResources(Me.Label4_AdminEmail, "Label4_AdminEmail")
        Me.Label4_AdminEmail.Name = "Label4_AdminEmail"
        '
        'Label2_UserName
        '
        resources.ApplyResources(Me.Label2_UserName, "Label2_UserName")
        Me.Label2_UserName.Name = "Label2_UserName"
        '
        'Label1_Company
        '
        resources.ApplyResources(Me.Label1_Company, "Label1_Company")
        Me.Label1_Company.Name = "Label1_Company"
        '
        'Label6_Email_P
        '
        resources.ApplyResources(Me.Label6_Email_P, "Label6_Email_P")
        Me.Label6_Email_P.Name = "Label6_Email_P"
        '
        'tbEmail_P
        '
        resources.ApplyResources(Me.tbEmail_P, "tbEmail_P")
        Me.tbEmail_P.Name = "tbEmail_P"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'RadioButton1_Per
        '
        resources.ApplyResources(Me.RadioButton1_Per, "RadioButton1_Per")
        Me.RadioButton1_Per.Name = "RadioButton1_Per"
        Me.RadioButton1_Per.UseVisualStyleBackColor = True
        '
        'RadioButton2_Ent
        '
        resources.ApplyResources(Me.RadioButton2_Ent, "RadioButton2_Ent")
        Me.TableLayoutPanel1.SetColumnSpan(Me.RadioButton2_Ent, 2)
        Me.RadioButton2_Ent.Name = "RadioButton2_Ent"
        Me.RadioButton2_Ent.UseVisualStyleBackColor = True
        '
        'tb_Pwd_P
        '
        resources.ApplyResources(Me.tb_Pwd_P, "tb_Pwd_P")
        Me.tb_Pwd_P.Name = "tb_Pwd_P"
        '
        'Label8_Pwd_P
        '
        resources.ApplyResources(Me.Label8_Pwd_P, "Label8_Pwd_P")
        Me.Label8_Pwd_P.Name = "Label8_Pwd_P"
        '
        'tbIDComp
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbIDComp, 3)
        resources.ApplyResources(Me.tbIDComp, "tbIDComp")
        Me.tbIDComp.Name = "tbIDComp"
        Me.tbIDComp.ReadOnly = True
        '
        'Label1_LicExpDate
        '
        resources.ApplyResources(Me.Label1_LicExpDate, "Label1_LicExpDate")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1_LicExpDate, 3)
        Me.Label1_LicExpDate.Name = "Label1_LicExpDate"
        '
        'Label_P_Info
        '
        resources.ApplyResources(Me.Label_P_Info, "Label_P_Info")
        Me.Label_P_Info.Name = "Label_P_Info"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label_P_Info, 2)
        '
        'Label_P_TotalLicQnt
        '
        resources.ApplyResources(Me.Label_P_TotalLicQnt, "Label_P_TotalLicQnt")
        Me.Label_P_TotalLicQnt.BackColor = System.Drawing.SystemColors.Control
        Me.Label_P_TotalLicQnt.Name = "Label_P_TotalLicQnt"
        '
        'Label_C_TotalLicQnt
        '
        resources.ApplyResources(Me.Label_C_TotalLicQnt, "Label_C_TotalLicQnt")
        Me.Label_C_TotalLicQnt.Name = "Label_C_TotalLicQnt"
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
        'bt_PLicManage
        '
        resources.ApplyResources(Me.bt_PLicManage, "bt_PLicManage")
        Me.bt_PLicManage.Name = "bt_PLicManage"
        Me.bt_PLicManage.UseVisualStyleBackColor = True
        '
        'bt_ChPwd
        '
        resources.ApplyResources(Me.bt_ChPwd, "bt_ChPwd")
        Me.bt_ChPwd.Name = "bt_ChPwd"
        Me.bt_ChPwd.UseVisualStyleBackColor = True
        '
        'ActivationRequestCP
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ActivationRequestCP"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1_Company As System.Windows.Forms.Label
    Friend WithEvents Label2_UserName As System.Windows.Forms.Label
    Friend WithEvents Label3_AdminPhone As System.Windows.Forms.Label
    Friend WithEvents Label4_AdminEmail As System.Windows.Forms.Label
    Friend WithEvents tbCompany As System.Windows.Forms.TextBox
    Friend WithEvents tbUserName As System.Windows.Forms.TextBox
    Friend WithEvents tbPhone As TextBox
    Friend WithEvents tbEmail As TextBox
    Friend WithEvents tbIDComp As TextBox
    Friend WithEvents bCancel As Button
    Friend WithEvents bOk As Button
    Friend WithEvents Label6_Email_P As Label
    Friend WithEvents tbEmail_P As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents RadioButton1_Per As RadioButton
    Friend WithEvents RadioButton2_Ent As RadioButton
    Friend WithEvents tb_Pwd_P As TextBox
    Friend WithEvents Label8_Pwd_P As Label
    Friend WithEvents Label1_LicExpDate As Label
    Friend WithEvents Label_P_Info As Label
    Friend WithEvents Label_P_TotalLicQnt As Label
    Friend WithEvents bt_PLicManage As Button
    Friend WithEvents Label_C_TotalLicQnt As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents bt_ChPwd As Button
End Class
