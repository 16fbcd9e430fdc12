<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressControlForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgressControlForm))
        Me.TaskLabel = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CancelExecButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TaskLabel
        '
        resources.ApplyResources(Me.TaskLabel, "TaskLabel")
        Me.TaskLabel.Name = "TaskLabel"
        '
        'ProgressBar1
        '
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'CancelExecButton
        '
        resources.ApplyResources(Me.CancelExecButton, "CancelExecButton")
        Me.CancelExecButton.Name = "CancelExecButton"
        Me.CancelExecButton.UseVisualStyleBackColor = True
        '
        'ProgressControlForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.TaskLabel)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.CancelExecButton)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProgressControlForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TaskLabel As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents CancelExecButton As Button
End Class
