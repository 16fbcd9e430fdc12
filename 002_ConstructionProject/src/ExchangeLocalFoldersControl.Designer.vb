<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExchangeLocalFoldersControl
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

    ' NOTE: The following procedure is required by the Control Designer
    ' It can be modified using the Control Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExchangeLocalFoldersControl))
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.lfReadyForImportRestr = New System.Windows.Forms.CheckBox()
        Me.tbLocalFolder = New System.Windows.Forms.TextBox()
        Me.btChooseExFolder = New System.Windows.Forms.Button()
        Me.fbdExFormDirectory = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.Label101, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.lfReadyForImportRestr, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.tbLocalFolder, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.btChooseExFolder, 2, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.Name = "Label101"
        '
        'lfReadyForImportRestr
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.lfReadyForImportRestr, 2)
        resources.ApplyResources(Me.lfReadyForImportRestr, "lfReadyForImportRestr")
        Me.lfReadyForImportRestr.Name = "lfReadyForImportRestr"
        Me.lfReadyForImportRestr.UseVisualStyleBackColor = True
        '
        'tbLocalFolder
        '
        resources.ApplyResources(Me.tbLocalFolder, "tbLocalFolder")
        Me.tbLocalFolder.Name = "tbLocalFolder"
        '
        'btChooseExFolder
        '
        resources.ApplyResources(Me.btChooseExFolder, "btChooseExFolder")
        Me.btChooseExFolder.Name = "btChooseExFolder"
        Me.btChooseExFolder.UseVisualStyleBackColor = True
        '
        'ExchangeLocalFoldersControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel4)
        Me.Name = "ExchangeLocalFoldersControl"
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents lfReadyForImportRestr As CheckBox
    Friend WithEvents Label101 As Label
    Friend WithEvents tbLocalFolder As TextBox
    Friend WithEvents btChooseExFolder As Button
    Friend WithEvents fbdExFormDirectory As FolderBrowserDialog
End Class
