<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShowProgress
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ShowProgress))
        Me.ProgressIndicator1 = New ProgressControls.ProgressIndicator()
        Me.Button1_Cancel = New System.Windows.Forms.Button()
        Me.Label1_Description = New System.Windows.Forms.Label()
        Me.ProgressBar1_Total = New System.Windows.Forms.ProgressBar()
        Me.SuspendLayout()
        '
        'ProgressIndicator1
        '
        Me.ProgressIndicator1.CircleColor = System.Drawing.Color.Silver
        resources.ApplyResources(Me.ProgressIndicator1, "ProgressIndicator1")
        Me.ProgressIndicator1.Name = "ProgressIndicator1"
        Me.ProgressIndicator1.NumberOfCircles = 9
        Me.ProgressIndicator1.NumberOfVisibleCircles = 9
        Me.ProgressIndicator1.Percentage = 0.0!
        Me.ProgressIndicator1.ShowPercentage = True
        Me.ProgressIndicator1.ShowText = True
        Me.ProgressIndicator1.TextDisplay = ProgressControls.TextDisplayModes.Auto
        '
        'Button1_Cancel
        '
        Me.Button1_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button1_Cancel, "Button1_Cancel")
        Me.Button1_Cancel.Name = "Button1_Cancel"
        Me.Button1_Cancel.UseVisualStyleBackColor = True
        '
        'Label1_Description
        '
        resources.ApplyResources(Me.Label1_Description, "Label1_Description")
        Me.Label1_Description.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1_Description.Name = "Label1_Description"
        '
        'ProgressBar1_Total
        '
        Me.ProgressBar1_Total.ForeColor = System.Drawing.Color.ForestGreen
        resources.ApplyResources(Me.ProgressBar1_Total, "ProgressBar1_Total")
        Me.ProgressBar1_Total.Name = "ProgressBar1_Total"
        Me.ProgressBar1_Total.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'ShowProgress
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1_Cancel
        Me.ControlBox = False
        Me.Controls.Add(Me.ProgressBar1_Total)
        Me.Controls.Add(Me.Label1_Description)
        Me.Controls.Add(Me.Button1_Cancel)
        Me.Controls.Add(Me.ProgressIndicator1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ShowProgress"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProgressIndicator1 As ProgressControls.ProgressIndicator
    Friend WithEvents Button1_Cancel As Button
    Private WithEvents Label1_Description As Label
    Friend WithEvents ProgressBar1_Total As ProgressBar
End Class
