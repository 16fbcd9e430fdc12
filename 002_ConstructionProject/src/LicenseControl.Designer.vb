<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LicenseControl
    Inherits BaseSettingsControl


    'Control overrides dispose to clean up the component list.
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

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LicenseControl))
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.LicInfo = New System.Windows.Forms.Label()
        Me.bActivationRequest = New System.Windows.Forms.Button()
        Me.bUpdateLicense = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel6
        '
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.LicInfo, 0, 3)
        Me.TableLayoutPanel6.Controls.Add(Me.bActivationRequest, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.bUpdateLicense, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Button1, 1, 4)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'LicInfo
        '
        resources.ApplyResources(Me.LicInfo, "LicInfo")
        Me.TableLayoutPanel6.SetColumnSpan(Me.LicInfo, 2)
        Me.LicInfo.Name = "LicInfo"
        '
        'bActivationRequest
        '
        resources.ApplyResources(Me.bActivationRequest, "bActivationRequest")
        Me.bActivationRequest.Name = "bActivationRequest"
        Me.bActivationRequest.UseVisualStyleBackColor = True
        '
        'bUpdateLicense
        '
        resources.ApplyResources(Me.bUpdateLicense, "bUpdateLicense")
        Me.bUpdateLicense.Name = "bUpdateLicense"
        Me.bUpdateLicense.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'LicenseControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel6)
        Me.Name = "LicenseControl"
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel6 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LicInfo As System.Windows.Forms.Label
    Friend WithEvents bActivationRequest As System.Windows.Forms.Button
    Friend WithEvents bUpdateLicense As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
