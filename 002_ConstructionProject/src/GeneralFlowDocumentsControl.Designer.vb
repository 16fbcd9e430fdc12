<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralFlowDocumentsControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeneralFlowDocumentsControl))
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_ProjPortfolioFolder = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.cf_Excel_DocsSchema = New System.Windows.Forms.TextBox()
        Me.tbProjPortfolioFolder = New System.Windows.Forms.TextBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.communicationTypeSharepointOnline = New System.Windows.Forms.RadioButton()
        Me.communicationTypeSharepoint = New System.Windows.Forms.RadioButton()
        Me.communicationTypeLocalFolders = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cf_Excel_DontPublishFlag = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.Label_ProjPortfolioFolder, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label88, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cf_Excel_DocsSchema, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.tbProjPortfolioFolder, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox7, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.cf_Excel_DontPublishFlag, 1, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'Label_ProjPortfolioFolder
        '
        resources.ApplyResources(Me.Label_ProjPortfolioFolder, "Label_ProjPortfolioFolder")
        Me.Label_ProjPortfolioFolder.Name = "Label_ProjPortfolioFolder"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.Name = "Label88"
        '
        'cf_Excel_DocsSchema
        '
        resources.ApplyResources(Me.cf_Excel_DocsSchema, "cf_Excel_DocsSchema")
        Me.cf_Excel_DocsSchema.Name = "cf_Excel_DocsSchema"
        '
        'tbProjPortfolioFolder
        '
        resources.ApplyResources(Me.tbProjPortfolioFolder, "tbProjPortfolioFolder")
        Me.tbProjPortfolioFolder.Name = "tbProjPortfolioFolder"
        Me.tbProjPortfolioFolder.ReadOnly = True
        '
        'GroupBox7
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.GroupBox7, 2)
        Me.GroupBox7.Controls.Add(Me.communicationTypeSharepointOnline)
        Me.GroupBox7.Controls.Add(Me.communicationTypeSharepoint)
        Me.GroupBox7.Controls.Add(Me.communicationTypeLocalFolders)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.TabStop = False
        '
        'communicationTypeSharepointOnline
        '
        resources.ApplyResources(Me.communicationTypeSharepointOnline, "communicationTypeSharepointOnline")
        Me.communicationTypeSharepointOnline.Name = "communicationTypeSharepointOnline"
        Me.communicationTypeSharepointOnline.TabStop = True
        Me.communicationTypeSharepointOnline.UseVisualStyleBackColor = True
        '
        'communicationTypeSharepoint
        '
        resources.ApplyResources(Me.communicationTypeSharepoint, "communicationTypeSharepoint")
        Me.communicationTypeSharepoint.Name = "communicationTypeSharepoint"
        Me.communicationTypeSharepoint.TabStop = True
        Me.communicationTypeSharepoint.UseVisualStyleBackColor = True
        '
        'communicationTypeLocalFolders
        '
        resources.ApplyResources(Me.communicationTypeLocalFolders, "communicationTypeLocalFolders")
        Me.communicationTypeLocalFolders.Name = "communicationTypeLocalFolders"
        Me.communicationTypeLocalFolders.TabStop = True
        Me.communicationTypeLocalFolders.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'cf_Excel_DontPublishFlag
        '
        resources.ApplyResources(Me.cf_Excel_DontPublishFlag, "cf_Excel_DontPublishFlag")
        Me.cf_Excel_DontPublishFlag.Name = "cf_Excel_DontPublishFlag"
        '
        'GeneralFlowDocumentsControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Name = "GeneralFlowDocumentsControl"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label_ProjPortfolioFolder As Label
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents communicationTypeSharepointOnline As RadioButton
    Friend WithEvents communicationTypeSharepoint As RadioButton
    Friend WithEvents communicationTypeLocalFolders As RadioButton
    Friend WithEvents Label88 As Label
    Friend WithEvents cf_Excel_DocsSchema As TextBox
    Friend WithEvents tbProjPortfolioFolder As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cf_Excel_DontPublishFlag As TextBox
End Class
