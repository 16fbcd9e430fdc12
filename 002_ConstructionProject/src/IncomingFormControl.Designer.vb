<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class IncomingFormControl
	Inherits BaseSettingsControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(IncomingFormControl))
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.selectInboxProjectButton = New System.Windows.Forms.Button()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.inboxProject = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.MyGroup = New System.Windows.Forms.TextBox()
        Me.MyResource = New System.Windows.Forms.TextBox()
        Me.tbInboxFolder = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.Label90, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.selectInboxProjectButton, 2, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label91, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.inboxProject, 1, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label93, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.Label92, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MyGroup, 1, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.MyResource, 1, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.tbInboxFolder, 1, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.Name = "Label90"
        '
        'selectInboxProjectButton
        '
        resources.ApplyResources(Me.selectInboxProjectButton, "selectInboxProjectButton")
        Me.selectInboxProjectButton.Name = "selectInboxProjectButton"
        Me.selectInboxProjectButton.UseVisualStyleBackColor = True
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.Name = "Label91"
        '
        'inboxProject
        '
        resources.ApplyResources(Me.inboxProject, "inboxProject")
        Me.inboxProject.Name = "inboxProject"
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.Name = "Label93"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.Name = "Label92"
        '
        'MyGroup
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.MyGroup, 2)
        resources.ApplyResources(Me.MyGroup, "MyGroup")
        Me.MyGroup.Name = "MyGroup"
        '
        'MyResource
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.MyResource, 2)
        resources.ApplyResources(Me.MyResource, "MyResource")
        Me.MyResource.Name = "MyResource"
        '
        'tbInboxFolder
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.tbInboxFolder, 2)
        resources.ApplyResources(Me.tbInboxFolder, "tbInboxFolder")
        Me.tbInboxFolder.Name = "tbInboxFolder"
        Me.tbInboxFolder.ReadOnly = True
        '
        'IncomingFormControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel3)
        Me.Name = "IncomingFormControl"
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents selectInboxProjectButton As System.Windows.Forms.Button
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents inboxProject As System.Windows.Forms.TextBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label92 As Label
    Friend WithEvents MyGroup As TextBox
    Friend WithEvents MyResource As TextBox
    Friend WithEvents tbInboxFolder As TextBox
End Class
