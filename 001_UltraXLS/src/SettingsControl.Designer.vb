<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SettingsControl))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Общие")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("База данных")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Процессор форм")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Настройки сети")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Лицензия")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Настройки", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4, TreeNode5})
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.tsbApplay = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tslCaption = New System.Windows.Forms.ToolStripLabel()
        Me.tlpControl = New System.Windows.Forms.TableLayoutPanel()
        Me.lProjectName = New System.Windows.Forms.Label()
        Me.tvSettings = New System.Windows.Forms.TreeView()
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip1.SuspendLayout()
        Me.tlp.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.tlp.SetColumnSpan(Me.ToolStrip1, 4)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.tsbApplay, Me.tsbSave, Me.tslCaption})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(739, 50)
        Me.ToolStrip1.TabIndex = 4
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbCancel
        '
        Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCancel.Image = CType(resources.GetObject("tsbCancel.Image"), System.Drawing.Image)
        Me.tsbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Size = New System.Drawing.Size(53, 47)
        Me.tsbCancel.Text = "Отмена"
        '
        'tsbApplay
        '
        Me.tsbApplay.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbApplay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbApplay.Image = CType(resources.GetObject("tsbApplay.Image"), System.Drawing.Image)
        Me.tsbApplay.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbApplay.Name = "tsbApplay"
        Me.tsbApplay.Size = New System.Drawing.Size(74, 47)
        Me.tsbApplay.Text = "Применить"
        '
        'tsbSave
        '
        Me.tsbSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(69, 47)
        Me.tsbSave.Text = "Сохранить"
        '
        'tslCaption
        '
        Me.tslCaption.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tslCaption.Name = "tslCaption"
        Me.tslCaption.Size = New System.Drawing.Size(217, 47)
        Me.tslCaption.Text = "Редактирование настроек"
        '
        'tlpControl
        '
        Me.tlpControl.ColumnCount = 1
        Me.tlp.SetColumnSpan(Me.tlpControl, 3)
        Me.tlpControl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpControl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpControl.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlpControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpControl.Location = New System.Drawing.Point(167, 119)
        Me.tlpControl.Name = "tlpControl"
        Me.tlpControl.RowCount = 1
        Me.tlpControl.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpControl.Size = New System.Drawing.Size(569, 353)
        Me.tlpControl.TabIndex = 2
        '
        'lProjectName
        '
        Me.lProjectName.AutoSize = True
        Me.tlp.SetColumnSpan(Me.lProjectName, 3)
        Me.lProjectName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lProjectName.Font = New System.Drawing.Font("Microsoft Sans Serif", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lProjectName.Location = New System.Drawing.Point(167, 60)
        Me.lProjectName.Name = "lProjectName"
        Me.lProjectName.Size = New System.Drawing.Size(569, 56)
        Me.lProjectName.TabIndex = 1
        Me.lProjectName.Text = "Ultra"
        Me.lProjectName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tvSettings
        '
        Me.tvSettings.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tvSettings.Location = New System.Drawing.Point(3, 63)
        Me.tvSettings.Name = "tvSettings"
        TreeNode1.Name = "nCommon"
        TreeNode1.Text = "Общие"
        TreeNode2.Name = "nDbSettings"
        TreeNode2.Text = "База данных"
        TreeNode3.Name = "nPrcSettings"
        TreeNode3.Text = "Процессор форм"
        TreeNode4.Name = "nProxy"
        TreeNode4.Text = "Настройки сети"
        TreeNode5.Name = "nLicense"
        TreeNode5.Text = "Лицензия"
        TreeNode6.Name = "nSettingList"
        TreeNode6.Text = "Настройки"
        Me.tvSettings.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode6})
        Me.tlp.SetRowSpan(Me.tvSettings, 2)
        Me.tvSettings.Size = New System.Drawing.Size(158, 409)
        Me.tvSettings.TabIndex = 0
        '
        'tlp
        '
        Me.tlp.ColumnCount = 5
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 164.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 474.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.Controls.Add(Me.tvSettings, 0, 1)
        Me.tlp.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.tlp.Controls.Add(Me.lProjectName, 1, 1)
        Me.tlp.Controls.Add(Me.tlpControl, 1, 2)
        Me.tlp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp.Location = New System.Drawing.Point(0, 0)
        Me.tlp.Name = "tlp"
        Me.tlp.RowCount = 3
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 56.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.tlp.Size = New System.Drawing.Size(749, 475)
        Me.tlp.TabIndex = 0
        '
        'SettingsControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.tlp)
        Me.Name = "SettingsControl"
        Me.Size = New System.Drawing.Size(749, 475)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tlp.ResumeLayout(False)
        Me.tlp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbCancel As ToolStripButton
    Friend WithEvents tsbSave As ToolStripButton
    Friend WithEvents tslCaption As ToolStripLabel
    Friend WithEvents tsbApplay As ToolStripButton
    Friend WithEvents tlpControl As TableLayoutPanel
    Friend WithEvents tlp As TableLayoutPanel
    Friend WithEvents tvSettings As TreeView
    Friend WithEvents lProjectName As Label
End Class
