<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressInfo
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProgressInfo))
        Me.TaskLabel = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.CancelExecButton = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TaskLabel
        '
        Me.TaskLabel.AccessibleDescription = Nothing
        Me.TaskLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.TaskLabel, "TaskLabel")
        Me.TaskLabel.Font = Nothing
        Me.TaskLabel.MaximumSize = New System.Drawing.Size(480, 0)
        Me.TaskLabel.Name = "TaskLabel"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.AccessibleDescription = Nothing
        Me.ProgressBar1.AccessibleName = Nothing
        resources.ApplyResources(Me.ProgressBar1, "ProgressBar1")
        Me.ProgressBar1.BackgroundImage = Nothing
        Me.ProgressBar1.Font = Nothing
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'CancelExecButton
        '
        Me.CancelExecButton.AccessibleDescription = Nothing
        Me.CancelExecButton.AccessibleName = Nothing
        resources.ApplyResources(Me.CancelExecButton, "CancelExecButton")
        Me.CancelExecButton.BackgroundImage = Nothing
        Me.CancelExecButton.Font = Nothing
        Me.CancelExecButton.Name = "CancelExecButton"
        Me.CancelExecButton.UseVisualStyleBackColor = True
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AccessibleDescription = Nothing
        Me.FlowLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.BackgroundImage = Nothing
        Me.FlowLayoutPanel1.Controls.Add(Me.TaskLabel)
        Me.FlowLayoutPanel1.Controls.Add(Me.ProgressBar1)
        Me.FlowLayoutPanel1.Controls.Add(Me.CancelExecButton)
        Me.FlowLayoutPanel1.Font = Nothing
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'ProgressInfo
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.ControlBox = False
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProgressInfo"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TaskLabel As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents CancelExecButton As Button
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
End Class
