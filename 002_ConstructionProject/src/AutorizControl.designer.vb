<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AutorizControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AutorizControl))
        Me.tlpMain = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.mtbPass = New System.Windows.Forms.MaskedTextBox()
        Me.tbLogin = New System.Windows.Forms.TextBox()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bClear = New System.Windows.Forms.Button()
        Me.bSave = New System.Windows.Forms.Button()
        Me.tlpMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpMain
        '
        Me.tlpMain.AccessibleDescription = Nothing
        Me.tlpMain.AccessibleName = Nothing
        resources.ApplyResources(Me.tlpMain, "tlpMain")
        Me.tlpMain.BackgroundImage = Nothing
        Me.tlpMain.Controls.Add(Me.Label1, 0, 0)
        Me.tlpMain.Controls.Add(Me.Label2, 0, 1)
        Me.tlpMain.Controls.Add(Me.Label3, 0, 2)
        Me.tlpMain.Controls.Add(Me.mtbPass, 1, 2)
        Me.tlpMain.Controls.Add(Me.tbLogin, 1, 1)
        Me.tlpMain.Controls.Add(Me.bCancel, 4, 4)
        Me.tlpMain.Controls.Add(Me.bClear, 3, 4)
        Me.tlpMain.Controls.Add(Me.bSave, 2, 4)
        Me.tlpMain.Font = Nothing
        Me.tlpMain.Name = "tlpMain"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.tlpMain.SetColumnSpan(Me.Label1, 5)
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'mtbPass
        '
        Me.mtbPass.AccessibleDescription = Nothing
        Me.mtbPass.AccessibleName = Nothing
        resources.ApplyResources(Me.mtbPass, "mtbPass")
        Me.mtbPass.BackgroundImage = Nothing
        Me.tlpMain.SetColumnSpan(Me.mtbPass, 4)
        Me.mtbPass.Font = Nothing
        Me.mtbPass.Name = "mtbPass"
        Me.mtbPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'tbLogin
        '
        Me.tbLogin.AccessibleDescription = Nothing
        Me.tbLogin.AccessibleName = Nothing
        resources.ApplyResources(Me.tbLogin, "tbLogin")
        Me.tbLogin.BackgroundImage = Nothing
        Me.tlpMain.SetColumnSpan(Me.tbLogin, 4)
        Me.tbLogin.Font = Nothing
        Me.tbLogin.Name = "tbLogin"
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
        'bClear
        '
        Me.bClear.AccessibleDescription = Nothing
        Me.bClear.AccessibleName = Nothing
        resources.ApplyResources(Me.bClear, "bClear")
        Me.bClear.BackgroundImage = Nothing
        Me.bClear.Font = Nothing
        Me.bClear.Name = "bClear"
        Me.bClear.UseVisualStyleBackColor = True
        '
        'bSave
        '
        Me.bSave.AccessibleDescription = Nothing
        Me.bSave.AccessibleName = Nothing
        resources.ApplyResources(Me.bSave, "bSave")
        Me.bSave.BackgroundImage = Nothing
        Me.bSave.Font = Nothing
        Me.bSave.Name = "bSave"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'AutorizControl
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.tlpMain)
        Me.Font = Nothing
        Me.Name = "AutorizControl"
        Me.tlpMain.ResumeLayout(False)
        Me.tlpMain.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpMain As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents mtbPass As System.Windows.Forms.MaskedTextBox
    Friend WithEvents tbLogin As System.Windows.Forms.TextBox
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bClear As System.Windows.Forms.Button
    Friend WithEvents bSave As System.Windows.Forms.Button

End Class
