<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChgPwd
    Inherits System.Windows.Forms.Form

    'Form replaces Dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChgPwd))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1_OldPwdSQST = New System.Windows.Forms.Label()
        Me.TextBox1_SQST = New System.Windows.Forms.TextBox()
        Me.Label2_TypePwd = New System.Windows.Forms.Label()
        Me.Button1_SQST_enterd = New System.Windows.Forms.Button()
        Me.TextBox2_Pwd1 = New System.Windows.Forms.TextBox()
        Me.Button2_NewPwds_Enterd = New System.Windows.Forms.Button()
        Me.TextBox3_Pwd2 = New System.Windows.Forms.TextBox()
        Me.Label3_ReTypePwd = New System.Windows.Forms.Label()
        Me.Button3_Exit = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label1_OldPwdSQST, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox1_SQST, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2_TypePwd, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1_SQST_enterd, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox2_Pwd1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2_NewPwds_Enterd, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox3_Pwd2, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3_ReTypePwd, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3_Exit, 1, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label1_OldPwdSQST
        '
        resources.ApplyResources(Me.Label1_OldPwdSQST, "Label1_OldPwdSQST")
        Me.Label1_OldPwdSQST.Name = "Label1_OldPwdSQST"
        '
        'TextBox1_SQST
        '
        resources.ApplyResources(Me.TextBox1_SQST, "TextBox1_SQST")
        Me.TextBox1_SQST.Name = "TextBox1_SQST"
        '
        'Label2_TypePwd
        '
        resources.ApplyResources(Me.Label2_TypePwd, "Label2_TypePwd")
        Me.Label2_TypePwd.Name = "Label2_TypePwd"
        '
        'Button1_SQST_enterd
        '
        resources.ApplyResources(Me.Button1_SQST_enterd, "Button1_SQST_enterd")
        Me.Button1_SQST_enterd.Name = "Button1_SQST_enterd"
        Me.Button1_SQST_enterd.UseVisualStyleBackColor = True
        '
        'TextBox2_Pwd1
        '
        resources.ApplyResources(Me.TextBox2_Pwd1, "TextBox2_Pwd1")
        Me.TextBox2_Pwd1.Name = "TextBox2_Pwd1"
        '
        'Button2_NewPwds_Enterd
        '
        resources.ApplyResources(Me.Button2_NewPwds_Enterd, "Button2_NewPwds_Enterd")
        Me.Button2_NewPwds_Enterd.Name = "Button2_NewPwds_Enterd"
        Me.Button2_NewPwds_Enterd.UseVisualStyleBackColor = True
        '
        'TextBox3_Pwd2
        '
        resources.ApplyResources(Me.TextBox3_Pwd2, "TextBox3_Pwd2")
        Me.TextBox3_Pwd2.Name = "TextBox3_Pwd2"
        '
        'Label3_ReTypePwd
        '
        resources.ApplyResources(Me.Label3_ReTypePwd, "Label3_ReTypePwd")
        Me.Label3_ReTypePwd.Name = "Label3_ReTypePwd"
        '
        'Button3_Exit
        '
        resources.ApplyResources(Me.Button3_Exit, "Button3_Exit")
        Me.Button3_Exit.Name = "Button3_Exit"
        Me.Button3_Exit.UseVisualStyleBackColor = True
        '
        'ChgPwd
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChgPwd"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1_OldPwdSQST As Label
    Friend WithEvents TextBox1_SQST As TextBox
    Friend WithEvents Label2_TypePwd As Label
    Friend WithEvents Button1_SQST_enterd As Button
    Friend WithEvents TextBox2_Pwd1 As TextBox
    Friend WithEvents Button2_NewPwds_Enterd As Button
    Friend WithEvents TextBox3_Pwd2 As TextBox
    Friend WithEvents Label3_ReTypePwd As Label
    Friend WithEvents Button3_Exit As Button
End Class
