<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Setting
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
        Me.settingLabel = New System.Windows.Forms.Label
        Me.settingValueCtrl = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'settingLabel
        '
        Me.settingLabel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.settingLabel.AutoSize = True
        Me.settingLabel.Location = New System.Drawing.Point(1, 4)
        Me.settingLabel.Name = "settingLabel"
        Me.settingLabel.Size = New System.Drawing.Size(39, 13)
        Me.settingLabel.TabIndex = 0
        Me.settingLabel.Text = "Label1"
        '
        'settingValueCtrl
        '
        Me.settingValueCtrl.Dock = System.Windows.Forms.DockStyle.Right
        Me.settingValueCtrl.Location = New System.Drawing.Point(83, 0)
        Me.settingValueCtrl.Name = "settingValueCtrl"
        Me.settingValueCtrl.Size = New System.Drawing.Size(100, 20)
        Me.settingValueCtrl.TabIndex = 1
        '
        'Setting
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.settingValueCtrl)
        Me.Controls.Add(Me.settingLabel)
        Me.Name = "Setting"
        Me.Size = New System.Drawing.Size(183, 20)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents settingValueCtrl As System.Windows.Forms.TextBox
    Friend WithEvents settingLabel As System.Windows.Forms.Label

End Class
