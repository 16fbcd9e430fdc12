<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FeedBack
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FeedBack))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lMessage = New System.Windows.Forms.Label()
        Me.tb_title = New System.Windows.Forms.TextBox()
        Me.tb_message = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btn_cancel = New System.Windows.Forms.Button()
        Me.btn_send = New System.Windows.Forms.Button()
        Me.cbAddProject = New System.Windows.Forms.CheckBox()
        Me.rbOtherProject = New System.Windows.Forms.RadioButton()
        Me.rbCurrentProject = New System.Windows.Forms.RadioButton()
        Me.tbOtherProjectPath = New System.Windows.Forms.TextBox()
        Me.bSelectProject = New System.Windows.Forms.Button()
        Me.btn_ShowDetails = New System.Windows.Forms.Button()
        Me.tbEmail = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 5)
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'lMessage
        '
        resources.ApplyResources(Me.lMessage, "lMessage")
        Me.lMessage.Name = "lMessage"
        '
        'tb_title
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tb_title, 3)
        resources.ApplyResources(Me.tb_title, "tb_title")
        Me.tb_title.Name = "tb_title"
        '
        'tb_message
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tb_message, 4)
        resources.ApplyResources(Me.tb_message, "tb_message")
        Me.tb_message.Name = "tb_message"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_cancel, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_send, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_title, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lMessage, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_message, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cbAddProject, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.rbOtherProject, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.rbCurrentProject, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.tbOtherProjectPath, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.bSelectProject, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.btn_ShowDetails, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tbEmail, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 8)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'btn_cancel
        '
        resources.ApplyResources(Me.btn_cancel, "btn_cancel")
        Me.btn_cancel.Name = "btn_cancel"
        Me.btn_cancel.UseVisualStyleBackColor = True
        '
        'btn_send
        '
        resources.ApplyResources(Me.btn_send, "btn_send")
        Me.btn_send.Name = "btn_send"
        Me.btn_send.UseVisualStyleBackColor = True
        '
        'cbAddProject
        '
        resources.ApplyResources(Me.cbAddProject, "cbAddProject")
        Me.cbAddProject.Checked = True
        Me.cbAddProject.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAddProject.Name = "cbAddProject"
        Me.cbAddProject.UseVisualStyleBackColor = True
        '
        'rbOtherProject
        '
        resources.ApplyResources(Me.rbOtherProject, "rbOtherProject")
        Me.rbOtherProject.Name = "rbOtherProject"
        Me.rbOtherProject.UseVisualStyleBackColor = True
        '
        'rbCurrentProject
        '
        resources.ApplyResources(Me.rbCurrentProject, "rbCurrentProject")
        Me.rbCurrentProject.Checked = True
        Me.rbCurrentProject.Name = "rbCurrentProject"
        Me.rbCurrentProject.TabStop = True
        Me.rbCurrentProject.UseVisualStyleBackColor = True
        '
        'tbOtherProjectPath
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbOtherProjectPath, 2)
        resources.ApplyResources(Me.tbOtherProjectPath, "tbOtherProjectPath")
        Me.tbOtherProjectPath.Name = "tbOtherProjectPath"
        '
        'bSelectProject
        '
        resources.ApplyResources(Me.bSelectProject, "bSelectProject")
        Me.bSelectProject.Name = "bSelectProject"
        Me.bSelectProject.UseVisualStyleBackColor = True
        '
        'btn_ShowDetails
        '
        resources.ApplyResources(Me.btn_ShowDetails, "btn_ShowDetails")
        Me.btn_ShowDetails.Name = "btn_ShowDetails"
        Me.btn_ShowDetails.UseVisualStyleBackColor = True
        '
        'tbEmail
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbEmail, 3)
        resources.ApplyResources(Me.tbEmail, "tbEmail")
        Me.tbEmail.Name = "tbEmail"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'FeedBack
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FeedBack"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents lMessage As Windows.Forms.Label
    Friend WithEvents tb_title As Windows.Forms.TextBox
    Friend WithEvents tb_message As Windows.Forms.TextBox
    Friend WithEvents TableLayoutPanel1 As Windows.Forms.TableLayoutPanel
    Friend WithEvents cbAddProject As Windows.Forms.CheckBox
    Friend WithEvents rbCurrentProject As Windows.Forms.RadioButton
    Friend WithEvents ofd As Windows.Forms.OpenFileDialog
    Friend WithEvents btn_cancel As Windows.Forms.Button
    Friend WithEvents btn_send As Windows.Forms.Button
    Friend WithEvents btn_ShowDetails As Windows.Forms.Button
    Friend WithEvents rbOtherProject As Windows.Forms.RadioButton
    Friend WithEvents tbOtherProjectPath As Windows.Forms.TextBox
    Friend WithEvents bSelectProject As Windows.Forms.Button
    Friend WithEvents tbEmail As Windows.Forms.TextBox
    Friend WithEvents Label3 As Windows.Forms.Label
End Class
