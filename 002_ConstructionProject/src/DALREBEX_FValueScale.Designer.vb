<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_FValueScale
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_FValueScale))
        Me.NumericUpDown1_UP = New System.Windows.Forms.NumericUpDown()
        Me.RadioButton1_UP = New System.Windows.Forms.RadioButton()
        Me.RadioButton2_Down = New System.Windows.Forms.RadioButton()
        Me.NumericUpDown2_Down = New System.Windows.Forms.NumericUpDown()
        Me.Label1_Info = New System.Windows.Forms.Label()
        Me.Button1_Change = New System.Windows.Forms.Button()
        Me.Button2_Cancel = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown1_UP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2_Down, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NumericUpDown1_UP
        '
        Me.NumericUpDown1_UP.DecimalPlaces = 3
        Me.NumericUpDown1_UP.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown1_UP, "NumericUpDown1_UP")
        Me.NumericUpDown1_UP.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown1_UP.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown1_UP.Name = "NumericUpDown1_UP"
        Me.NumericUpDown1_UP.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'RadioButton1_UP
        '
        resources.ApplyResources(Me.RadioButton1_UP, "RadioButton1_UP")
        Me.RadioButton1_UP.Name = "RadioButton1_UP"
        Me.RadioButton1_UP.TabStop = True
        Me.RadioButton1_UP.UseVisualStyleBackColor = True
        '
        'RadioButton2_Down
        '
        resources.ApplyResources(Me.RadioButton2_Down, "RadioButton2_Down")
        Me.RadioButton2_Down.Name = "RadioButton2_Down"
        Me.RadioButton2_Down.TabStop = True
        Me.RadioButton2_Down.UseVisualStyleBackColor = True
        '
        'NumericUpDown2_Down
        '
        Me.NumericUpDown2_Down.DecimalPlaces = 3
        Me.NumericUpDown2_Down.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        resources.ApplyResources(Me.NumericUpDown2_Down, "NumericUpDown2_Down")
        Me.NumericUpDown2_Down.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NumericUpDown2_Down.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2_Down.Name = "NumericUpDown2_Down"
        Me.NumericUpDown2_Down.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1_Info
        '
        Me.Label1_Info.AutoEllipsis = True
        resources.ApplyResources(Me.Label1_Info, "Label1_Info")
        Me.Label1_Info.Name = "Label1_Info"
        '
        'Button1_Change
        '
        resources.ApplyResources(Me.Button1_Change, "Button1_Change")
        Me.Button1_Change.Name = "Button1_Change"
        Me.Button1_Change.UseVisualStyleBackColor = True
        '
        'Button2_Cancel
        '
        resources.ApplyResources(Me.Button2_Cancel, "Button2_Cancel")
        Me.Button2_Cancel.Name = "Button2_Cancel"
        Me.Button2_Cancel.UseVisualStyleBackColor = True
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
        'DALREBEX_FValueScale
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2_Cancel)
        Me.Controls.Add(Me.Button1_Change)
        Me.Controls.Add(Me.Label1_Info)
        Me.Controls.Add(Me.RadioButton2_Down)
        Me.Controls.Add(Me.RadioButton1_UP)
        Me.Controls.Add(Me.NumericUpDown2_Down)
        Me.Controls.Add(Me.NumericUpDown1_UP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DALREBEX_FValueScale"
        CType(Me.NumericUpDown1_UP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2_Down, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NumericUpDown1_UP As NumericUpDown
    Friend WithEvents RadioButton1_UP As RadioButton
    Friend WithEvents RadioButton2_Down As RadioButton
    Friend WithEvents NumericUpDown2_Down As NumericUpDown
    Friend WithEvents Label1_Info As Label
    Friend WithEvents Button1_Change As Button
    Friend WithEvents Button2_Cancel As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
End Class
