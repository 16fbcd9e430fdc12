<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARPSDocTotalsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARPSDocTotalsForm))
        Me.ArpsDocTotals1 = New ConstructionProject.ARPSDocTotals()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ArpsFieldsControl1 = New ConstructionProject.ARPSFieldsControl()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ArpsDocTotals1
        '
        Me.ArpsDocTotals1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ArpsDocTotals1.Location = New System.Drawing.Point(2, 2)
        Me.ArpsDocTotals1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ArpsDocTotals1.Name = "ArpsDocTotals1"
        Me.ArpsDocTotals1.Size = New System.Drawing.Size(802, 498)
        Me.ArpsDocTotals1.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(814, 528)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ArpsDocTotals1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage1.Size = New System.Drawing.Size(806, 502)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Расчетные параметры"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ArpsFieldsControl1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.TabPage2.Size = New System.Drawing.Size(806, 502)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Данные из файла"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ArpsFieldsControl1
        '
        Me.ArpsFieldsControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ArpsFieldsControl1.Location = New System.Drawing.Point(2, 2)
        Me.ArpsFieldsControl1.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.ArpsFieldsControl1.Name = "ArpsFieldsControl1"
        Me.ArpsFieldsControl1.Size = New System.Drawing.Size(802, 498)
        Me.ArpsFieldsControl1.SmetaFilePath = Nothing
        Me.ArpsFieldsControl1.TabIndex = 0
        '
        'ARPSDocTotalsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(814, 528)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(2, 2, 2, 2)
        Me.Name = "ARPSDocTotalsForm"
        Me.ShowInTaskbar = False
        Me.Text = "Просмотр сметы"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ArpsDocTotals1 As ARPSDocTotals
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents ArpsFieldsControl1 As ARPSFieldsControl
End Class
