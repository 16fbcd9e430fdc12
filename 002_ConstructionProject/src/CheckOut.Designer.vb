<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CheckOUT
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckOUT))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.bt_PayPal = New System.Windows.Forms.Button()
        Me.bt_SendProforma = New System.Windows.Forms.Button()
        Me.lb_LicType = New System.Windows.Forms.Label()
        Me.lb_LicTerm = New System.Windows.Forms.Label()
        Me.lb_Total = New System.Windows.Forms.Label()
        Me.lb_LicTypeValue = New System.Windows.Forms.Label()
        Me.lb_LicTermValue = New System.Windows.Forms.Label()
        Me.lb_TotalValue = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.bt_Cancel = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.lb_LicType, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_LicTerm, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_Total, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_LicTypeValue, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_LicTermValue, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_TotalValue, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_PayPal, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_SendProforma, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_Cancel, 2, 8)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'bt_PayPal
        '
        Me.bt_PayPal.Image = Global.ConstructionProject.My.Resources.Resources.PayPal200
        resources.ApplyResources(Me.bt_PayPal, "bt_PayPal")
        Me.bt_PayPal.Name = "bt_PayPal"
        Me.ToolTip1.SetToolTip(Me.bt_PayPal, resources.GetString("bt_PayPal.ToolTip"))
        Me.bt_PayPal.UseVisualStyleBackColor = False
        '
        'bt_SendProforma
        '
        resources.ApplyResources(Me.bt_SendProforma, "bt_SendProforma")
        Me.bt_SendProforma.Name = "bt_SendProforma"
        Me.ToolTip1.SetToolTip(Me.bt_SendProforma, resources.GetString("bt_SendProforma.ToolTip"))
        Me.bt_SendProforma.UseVisualStyleBackColor = True
        '
        'lb_LicType
        '
        resources.ApplyResources(Me.lb_LicType, "lb_LicType")
        Me.lb_LicType.Name = "lb_LicType"
        '
        'lb_LicTerm
        '
        resources.ApplyResources(Me.lb_LicTerm, "lb_LicTerm")
        Me.lb_LicTerm.Name = "lb_LicTerm"
        '
        'lb_Total
        '
        resources.ApplyResources(Me.lb_Total, "lb_Total")
        Me.lb_Total.Name = "lb_Total"
        '
        'lb_LicTypeValue
        '
        resources.ApplyResources(Me.lb_LicTypeValue, "lb_LicTypeValue")
        Me.lb_LicTypeValue.Name = "lb_LicTypeValue"
        '
        'lb_LicTermValue
        '
        resources.ApplyResources(Me.lb_LicTermValue, "lb_LicTermValue")
        Me.lb_LicTermValue.Name = "lb_LicTermValue"
        '
        'lb_TotalValue
        '
        resources.ApplyResources(Me.lb_TotalValue, "lb_TotalValue")
        Me.lb_TotalValue.ForeColor = System.Drawing.Color.Maroon
        Me.lb_TotalValue.Name = "lb_TotalValue"
        '
        'bt_Cancel
        '
        resources.ApplyResources(Me.bt_Cancel, "bt_Cancel")
        Me.bt_Cancel.Name = "bt_Cancel"
        Me.bt_Cancel.UseVisualStyleBackColor = True
        '
        'CheckOUT
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CheckOUT"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents bt_PayPal As Button
    Friend WithEvents bt_SendProforma As Button
    Friend WithEvents lb_LicType As Label
    Friend WithEvents lb_LicTerm As Label
    Friend WithEvents lb_Total As Label
    Friend WithEvents lb_LicTypeValue As Label
    Friend WithEvents lb_LicTermValue As Label
    Friend WithEvents lb_TotalValue As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents bt_Cancel As Button
End Class
