Namespace TurboRiscManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SendExceptionToDeveloper
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SendExceptionToDeveloper))
        Me.Instructions = New System.Windows.Forms.TextBox()
        Me.ExceptionInfo = New System.Windows.Forms.TextBox()
        Me.ErrorDetailsLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Instructions
        '
        Me.Instructions.BackColor = System.Drawing.SystemColors.Control
        Me.Instructions.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Instructions.Location = New System.Drawing.Point(12, 12)
        Me.Instructions.Multiline = True
        Me.Instructions.Name = "Instructions"
        Me.Instructions.ReadOnly = True
        Me.Instructions.Size = New System.Drawing.Size(501, 45)
        Me.Instructions.TabIndex = 1
        Me.Instructions.Text = resources.GetString("Instructions.Text")
        '
        'ExceptionInfo
        '
        Me.ExceptionInfo.Location = New System.Drawing.Point(12, 81)
        Me.ExceptionInfo.Multiline = True
        Me.ExceptionInfo.Name = "ExceptionInfo"
        Me.ExceptionInfo.ReadOnly = True
        Me.ExceptionInfo.Size = New System.Drawing.Size(501, 193)
        Me.ExceptionInfo.TabIndex = 0
        '
        'ErrorDetailsLabel
        '
        Me.ErrorDetailsLabel.AutoSize = True
        Me.ErrorDetailsLabel.Location = New System.Drawing.Point(12, 65)
        Me.ErrorDetailsLabel.Name = "ErrorDetailsLabel"
        Me.ErrorDetailsLabel.Size = New System.Drawing.Size(65, 13)
        Me.ErrorDetailsLabel.TabIndex = 2
        Me.ErrorDetailsLabel.Text = "Error details:"
        '
        'SendExceptionToDeveloper
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(526, 286)
        Me.Controls.Add(Me.ErrorDetailsLabel)
        Me.Controls.Add(Me.ExceptionInfo)
        Me.Controls.Add(Me.Instructions)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SendExceptionToDeveloper"
        Me.Text = "Turbo Risk Manager"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Instructions As TextBox
    Friend WithEvents ExceptionInfo As TextBox
    Friend WithEvents ErrorDetailsLabel As Label
End Class
End Namespace
