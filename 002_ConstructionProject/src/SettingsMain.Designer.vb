<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsMain
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsMain))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.tv = New System.Windows.Forms.TreeView()
        Me.lbl_settingsFolderInfo = New System.Windows.Forms.Label()
        Me.tbSettingsFolderInfo = New System.Windows.Forms.TextBox()
        Me.tbDirectorySharing = New System.Windows.Forms.TextBox()
        Me.bSave = New System.Windows.Forms.Button()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.tlpControl = New System.Windows.Forms.TableLayoutPanel()
        Me.TPLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.bSelectDirectorySharing = New System.Windows.Forms.Button()
        Me.fbdDirectorySharing = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label42, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label100, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.tv, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lbl_settingsFolderInfo, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tbSettingsFolderInfo, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tbDirectorySharing, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.bSave, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tlpControl, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TPLinkLabel, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.bSelectDirectorySharing, 4, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label42, 3)
        Me.Label42.Name = "Label42"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.Name = "Label100"
        '
        'tv
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tv, 2)
        resources.ApplyResources(Me.tv, "tv")
        Me.tv.HideSelection = False
        Me.tv.Name = "tv"
        Me.tv.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("tv.Nodes"), System.Windows.Forms.TreeNode), CType(resources.GetObject("tv.Nodes1"), System.Windows.Forms.TreeNode), CType(resources.GetObject("tv.Nodes2"), System.Windows.Forms.TreeNode), CType(resources.GetObject("tv.Nodes3"), System.Windows.Forms.TreeNode), CType(resources.GetObject("tv.Nodes4"), System.Windows.Forms.TreeNode), CType(resources.GetObject("tv.Nodes5"), System.Windows.Forms.TreeNode)})
        Me.TableLayoutPanel1.SetRowSpan(Me.tv, 2)
        '
        'lbl_settingsFolderInfo
        '
        resources.ApplyResources(Me.lbl_settingsFolderInfo, "lbl_settingsFolderInfo")
        Me.lbl_settingsFolderInfo.Name = "lbl_settingsFolderInfo"
        '
        'tbSettingsFolderInfo
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbSettingsFolderInfo, 3)
        resources.ApplyResources(Me.tbSettingsFolderInfo, "tbSettingsFolderInfo")
        Me.tbSettingsFolderInfo.Name = "tbSettingsFolderInfo"
        Me.tbSettingsFolderInfo.ReadOnly = True
        '
        'tbDirectorySharing
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbDirectorySharing, 3)
        resources.ApplyResources(Me.tbDirectorySharing, "tbDirectorySharing")
        Me.tbDirectorySharing.Name = "tbDirectorySharing"
        Me.tbDirectorySharing.ReadOnly = True
        '
        'bSave
        '
        resources.ApplyResources(Me.bSave, "bSave")
        Me.bSave.Name = "bSave"
        Me.TableLayoutPanel1.SetRowSpan(Me.bSave, 2)
        Me.bSave.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        resources.ApplyResources(Me.bCancel, "bCancel")
        Me.bCancel.Name = "bCancel"
        Me.TableLayoutPanel1.SetRowSpan(Me.bCancel, 2)
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'tlpControl
        '
        resources.ApplyResources(Me.tlpControl, "tlpControl")
        Me.TableLayoutPanel1.SetColumnSpan(Me.tlpControl, 5)
        Me.tlpControl.Name = "tlpControl"
        '
        'TPLinkLabel
        '
        resources.ApplyResources(Me.TPLinkLabel, "TPLinkLabel")
        Me.TableLayoutPanel1.SetColumnSpan(Me.TPLinkLabel, 2)
        Me.TPLinkLabel.Name = "TPLinkLabel"
        '
        'bSelectDirectorySharing
        '
        resources.ApplyResources(Me.bSelectDirectorySharing, "bSelectDirectorySharing")
        Me.bSelectDirectorySharing.Name = "bSelectDirectorySharing"
        Me.bSelectDirectorySharing.UseVisualStyleBackColor = True
        '
        'SettingsMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SettingsMain"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tv As System.Windows.Forms.TreeView
    Friend WithEvents lbl_settingsFolderInfo As System.Windows.Forms.Label
    Friend WithEvents tbSettingsFolderInfo As System.Windows.Forms.TextBox
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents tbDirectorySharing As System.Windows.Forms.TextBox
    Friend WithEvents bSelectDirectorySharing As System.Windows.Forms.Button
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents tlpControl As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TPLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents fbdDirectorySharing As System.Windows.Forms.FolderBrowserDialog
End Class
