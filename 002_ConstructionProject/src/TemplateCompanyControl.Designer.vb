<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TemplateCompanyControl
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
        Me.tlpCompany = New System.Windows.Forms.TableLayoutPanel()
        Me.lCompanyName = New System.Windows.Forms.Label()
        Me.flpTemplateList = New System.Windows.Forms.FlowLayoutPanel()
        Me.tlpCompany.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpCompany
        '
        Me.tlpCompany.ColumnCount = 1
        Me.tlpCompany.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCompany.Controls.Add(Me.lCompanyName, 0, 0)
        Me.tlpCompany.Controls.Add(Me.flpTemplateList, 0, 1)
        Me.tlpCompany.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpCompany.Location = New System.Drawing.Point(0, 0)
        Me.tlpCompany.Name = "tlpCompany"
        Me.tlpCompany.RowCount = 2
        Me.tlpCompany.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.tlpCompany.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpCompany.Size = New System.Drawing.Size(961, 317)
        Me.tlpCompany.TabIndex = 0
        '
        'lCompanyName
        '
        Me.lCompanyName.AutoSize = True
        Me.lCompanyName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lCompanyName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lCompanyName.Location = New System.Drawing.Point(3, 0)
        Me.lCompanyName.Name = "lCompanyName"
        Me.lCompanyName.Size = New System.Drawing.Size(955, 27)
        Me.lCompanyName.TabIndex = 0
        Me.lCompanyName.Text = "Company name"
        Me.lCompanyName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'flpTemplateList
        '
        Me.flpTemplateList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpTemplateList.Location = New System.Drawing.Point(3, 30)
        Me.flpTemplateList.Name = "flpTemplateList"
        Me.flpTemplateList.Size = New System.Drawing.Size(955, 284)
        Me.flpTemplateList.TabIndex = 1
        '
        'TemplateCompanyControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlpCompany)
        Me.Name = "TemplateCompanyControl"
        Me.Size = New System.Drawing.Size(961, 317)
        Me.tlpCompany.ResumeLayout(False)
        Me.tlpCompany.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlpCompany As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lCompanyName As System.Windows.Forms.Label
    Friend WithEvents flpTemplateList As System.Windows.Forms.FlowLayoutPanel

End Class
