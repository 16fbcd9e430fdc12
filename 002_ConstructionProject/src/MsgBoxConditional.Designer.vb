<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MsgBoxConditional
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MsgBoxConditional))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.tb_Info = New System.Windows.Forms.TextBox()
        Me.cb_NotShowAgain = New System.Windows.Forms.CheckBox()
        Me.bt_Cancel = New System.Windows.Forms.Button()
        Me.bt_Yes = New System.Windows.Forms.Button()
        Me.bt_NO = New System.Windows.Forms.Button()
        Me.bt_Ok = New System.Windows.Forms.Button()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.tb_Info)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.cb_NotShowAgain)
        Me.SplitContainer1.Panel2.Controls.Add(Me.bt_Cancel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.bt_Yes)
        Me.SplitContainer1.Panel2.Controls.Add(Me.bt_NO)
        Me.SplitContainer1.Panel2.Controls.Add(Me.bt_Ok)
        '
        'tb_Info
        '
        Me.tb_Info.BackColor = System.Drawing.SystemColors.Control
        resources.ApplyResources(Me.tb_Info, "tb_Info")
        Me.tb_Info.Name = "tb_Info"
        Me.tb_Info.ReadOnly = True
        '
        'cb_NotShowAgain
        '
        resources.ApplyResources(Me.cb_NotShowAgain, "cb_NotShowAgain")
        Me.cb_NotShowAgain.Name = "cb_NotShowAgain"
        Me.cb_NotShowAgain.UseVisualStyleBackColor = True
        '
        'bt_Cancel
        '
        Me.bt_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bt_Cancel, "bt_Cancel")
        Me.bt_Cancel.Name = "bt_Cancel"
        Me.bt_Cancel.UseVisualStyleBackColor = True
        '
        'bt_Yes
        '
        resources.ApplyResources(Me.bt_Yes, "bt_Yes")
        Me.bt_Yes.Name = "bt_Yes"
        Me.bt_Yes.UseVisualStyleBackColor = True
        '
        'bt_NO
        '
        resources.ApplyResources(Me.bt_NO, "bt_NO")
        Me.bt_NO.Name = "bt_NO"
        Me.bt_NO.UseVisualStyleBackColor = True
        '
        'bt_Ok
        '
        resources.ApplyResources(Me.bt_Ok, "bt_Ok")
        Me.bt_Ok.Name = "bt_Ok"
        Me.bt_Ok.UseVisualStyleBackColor = True
        '
        'MsgBoxConditional
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bt_Cancel
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MsgBoxConditional"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents tb_Info As TextBox
    Friend WithEvents cb_NotShowAgain As CheckBox
    Friend WithEvents bt_Cancel As Button
    Friend WithEvents bt_Yes As Button
    Friend WithEvents bt_NO As Button
    Friend WithEvents bt_Ok As Button
End Class
