<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationRequest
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivationRequest))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tbCompany = New System.Windows.Forms.TextBox
        Me.tbUserName = New System.Windows.Forms.TextBox
        Me.tbPhone = New System.Windows.Forms.TextBox
        Me.tbEmail = New System.Windows.Forms.TextBox
        Me.tbIDComp = New System.Windows.Forms.TextBox
        Me.bCancel = New System.Windows.Forms.Button
        Me.bOk = New System.Windows.Forms.Button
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
        'ActivationRequest
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ActivationRequest"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbCompany As System.Windows.Forms.TextBox
    Friend WithEvents tbUserName As System.Windows.Forms.TextBox
    Friend WithEvents tbPhone As System.Windows.Forms.TextBox
    Friend WithEvents tbEmail As System.Windows.Forms.TextBox
    Friend WithEvents tbIDComp As System.Windows.Forms.TextBox
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bOk As System.Windows.Forms.Button
End Class
