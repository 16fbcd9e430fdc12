<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivationControl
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.bActivationRequest = New System.Windows.Forms.Button
        Me.bUpdateLicense = New System.Windows.Forms.Button
        Me.lLicenseType = New System.Windows.Forms.Label
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 258.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.bActivationRequest, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bUpdateLicense, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lLicenseType, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(447, 338)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'bActivationRequest
        '
        Me.bActivationRequest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bActivationRequest.Location = New System.Drawing.Point(3, 3)
        Me.bActivationRequest.Name = "bActivationRequest"
        Me.bActivationRequest.Size = New System.Drawing.Size(252, 29)
        Me.bActivationRequest.TabIndex = 0
        Me.bActivationRequest.Text = "Запрос активации"
        Me.bActivationRequest.UseVisualStyleBackColor = True
        '
        'bUpdateLicense
        '
        Me.bUpdateLicense.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bUpdateLicense.Location = New System.Drawing.Point(3, 38)
        Me.bUpdateLicense.Name = "bUpdateLicense"
        Me.bUpdateLicense.Size = New System.Drawing.Size(252, 29)
        Me.bUpdateLicense.TabIndex = 1
        Me.bUpdateLicense.Text = "Обновить лицензию"
        Me.bUpdateLicense.UseVisualStyleBackColor = True
        '
        'lLicenseType
        '
        Me.lLicenseType.AutoSize = True
        Me.lLicenseType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lLicenseType.Location = New System.Drawing.Point(3, 70)
        Me.lLicenseType.Name = "lLicenseType"
        Me.lLicenseType.Size = New System.Drawing.Size(252, 27)
        Me.lLicenseType.TabIndex = 2
        Me.lLicenseType.Text = "Лицензия: EDU"
        Me.lLicenseType.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'ActivationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ActivationControl"
        Me.Size = New System.Drawing.Size(447, 338)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents bActivationRequest As System.Windows.Forms.Button
    Friend WithEvents bUpdateLicense As System.Windows.Forms.Button
    Friend WithEvents lLicenseType As System.Windows.Forms.Label

End Class
