<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class newTasksReceived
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(newTasksReceived))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.rb_inboxProject = New System.Windows.Forms.RadioButton()
        Me.rb_ActiveProject = New System.Windows.Forms.RadioButton()
        Me.rb_Cancel = New System.Windows.Forms.RadioButton()
        Me.inboxProject = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Name = "OK_Button"
        '
        'rb_inboxProject
        '
        Me.rb_inboxProject.AccessibleDescription = Nothing
        Me.rb_inboxProject.AccessibleName = Nothing
        resources.ApplyResources(Me.rb_inboxProject, "rb_inboxProject")
        Me.rb_inboxProject.BackgroundImage = Nothing
        Me.rb_inboxProject.Font = Nothing
        Me.rb_inboxProject.Name = "rb_inboxProject"
        Me.rb_inboxProject.TabStop = True
        Me.rb_inboxProject.UseVisualStyleBackColor = True
        '
        'rb_ActiveProject
        '
        Me.rb_ActiveProject.AccessibleDescription = Nothing
        Me.rb_ActiveProject.AccessibleName = Nothing
        resources.ApplyResources(Me.rb_ActiveProject, "rb_ActiveProject")
        Me.rb_ActiveProject.BackgroundImage = Nothing
        Me.rb_ActiveProject.Font = Nothing
        Me.rb_ActiveProject.Name = "rb_ActiveProject"
        Me.rb_ActiveProject.TabStop = True
        Me.rb_ActiveProject.UseVisualStyleBackColor = True
        '
        'rb_Cancel
        '
        Me.rb_Cancel.AccessibleDescription = Nothing
        Me.rb_Cancel.AccessibleName = Nothing
        resources.ApplyResources(Me.rb_Cancel, "rb_Cancel")
        Me.rb_Cancel.BackgroundImage = Nothing
        Me.rb_Cancel.Font = Nothing
        Me.rb_Cancel.Name = "rb_Cancel"
        Me.rb_Cancel.TabStop = True
        Me.rb_Cancel.UseVisualStyleBackColor = True
        '
        'inboxProject
        '
        Me.inboxProject.AccessibleDescription = Nothing
        Me.inboxProject.AccessibleName = Nothing
        resources.ApplyResources(Me.inboxProject, "inboxProject")
        Me.inboxProject.BackgroundImage = Nothing
        Me.inboxProject.Font = Nothing
        Me.inboxProject.Name = "inboxProject"
        Me.inboxProject.ReadOnly = True
        '
        'newTasksReceived
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.inboxProject)
        Me.Controls.Add(Me.rb_Cancel)
        Me.Controls.Add(Me.rb_ActiveProject)
        Me.Controls.Add(Me.rb_inboxProject)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "newTasksReceived"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents rb_inboxProject As System.Windows.Forms.RadioButton
    Friend WithEvents rb_ActiveProject As System.Windows.Forms.RadioButton
    Friend WithEvents rb_Cancel As System.Windows.Forms.RadioButton
    Friend WithEvents inboxProject As System.Windows.Forms.TextBox
End Class
