<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DirectorySharing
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DirectorySharing))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbDirectorySharing = New System.Windows.Forms.TextBox()
        Me.bSelectDirectorySharing = New System.Windows.Forms.Button()
        Me.bSelect = New System.Windows.Forms.Button()
        Me.Button1_Cancel = New System.Windows.Forms.Button()
        Me.fbDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbDirectorySharing, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.bSelectDirectorySharing, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1_Cancel, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.bSelect, 2, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 5)
        Me.Label1.Name = "Label1"
        '
        'tbDirectorySharing
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbDirectorySharing, 4)
        resources.ApplyResources(Me.tbDirectorySharing, "tbDirectorySharing")
        Me.tbDirectorySharing.Name = "tbDirectorySharing"
        '
        'bSelectDirectorySharing
        '
        resources.ApplyResources(Me.bSelectDirectorySharing, "bSelectDirectorySharing")
        Me.bSelectDirectorySharing.Name = "bSelectDirectorySharing"
        Me.bSelectDirectorySharing.UseVisualStyleBackColor = True
        '
        'bSelect
        '
        resources.ApplyResources(Me.bSelect, "bSelect")
        Me.bSelect.Name = "bSelect"
        Me.bSelect.UseVisualStyleBackColor = True
        '
        'Button1_Cancel
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.Button1_Cancel, 2)
        resources.ApplyResources(Me.Button1_Cancel, "Button1_Cancel")
        Me.Button1_Cancel.Name = "Button1_Cancel"
        Me.Button1_Cancel.UseVisualStyleBackColor = True
        '
        'DirectorySharing
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DirectorySharing"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbDirectorySharing As System.Windows.Forms.TextBox
    Friend WithEvents bSelectDirectorySharing As System.Windows.Forms.Button
    Friend WithEvents bSelect As System.Windows.Forms.Button
    Friend WithEvents fbDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Button1_Cancel As Button
End Class
