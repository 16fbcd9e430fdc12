<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewUser))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tb_PWD = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tb_QSTS = New System.Windows.Forms.TextBox()
        Me.bt_cancel = New System.Windows.Forms.Button()
        Me.bt_OK = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.tb_PWD, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_QSTS, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_cancel, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_OK, 1, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'tb_PWD
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tb_PWD, 2)
        resources.ApplyResources(Me.tb_PWD, "tb_PWD")
        Me.tb_PWD.Name = "tb_PWD"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'tb_QSTS
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tb_QSTS, 2)
        resources.ApplyResources(Me.tb_QSTS, "tb_QSTS")
        Me.tb_QSTS.Name = "tb_QSTS"
        '
        'bt_cancel
        '
        resources.ApplyResources(Me.bt_cancel, "bt_cancel")
        Me.bt_cancel.Name = "bt_cancel"
        Me.bt_cancel.UseVisualStyleBackColor = True
        '
        'bt_OK
        '
        resources.ApplyResources(Me.bt_OK, "bt_OK")
        Me.bt_OK.Name = "bt_OK"
        Me.bt_OK.UseVisualStyleBackColor = True
        '
        'NewUser
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NewUser"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents tb_PWD As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents tb_QSTS As TextBox
    Friend WithEvents bt_cancel As Button
    Friend WithEvents bt_OK As Button
End Class
