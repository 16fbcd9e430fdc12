<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditVisualColumns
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditVisualColumns))
        Me.fieldBox = New System.Windows.Forms.ComboBox
        Me.fieldsView = New System.Data.DataView
        Me.dataTypeBox = New System.Windows.Forms.ComboBox
        Me.curPeriodBox = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.off_button = New System.Windows.Forms.RadioButton
        Me.rw_button = New System.Windows.Forms.RadioButton
        Me.wo_button = New System.Windows.Forms.RadioButton
        Me.ro_button = New System.Windows.Forms.RadioButton
        Me.ok_button = New System.Windows.Forms.Button
        Me.cancel_button = New System.Windows.Forms.Button
        Me.fieldAliasBox = New System.Windows.Forms.TextBox
        Me.statusBar = New System.Windows.Forms.StatusStrip
        Me.StatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.resourceList = New ConstructionProject.ResourceList
        Me.resButton = New System.Windows.Forms.RadioButton
        Me.groupResButton = New System.Windows.Forms.RadioButton
        Me.xerExportBox = New System.Windows.Forms.CheckBox
        CType(Me.fieldsView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.statusBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'fieldBox
        '
        Me.fieldBox.DataSource = Me.fieldsView
        Me.fieldBox.FormattingEnabled = True
        resources.ApplyResources(Me.fieldBox, "fieldBox")
        Me.fieldBox.Name = "fieldBox"
        '
        'fieldsView
        '
        Me.fieldsView.AllowDelete = False
        Me.fieldsView.AllowEdit = False
        Me.fieldsView.AllowNew = False
        Me.fieldsView.ApplyDefaultSort = True
        '
        'dataTypeBox
        '
        Me.dataTypeBox.FormattingEnabled = True
        resources.ApplyResources(Me.dataTypeBox, "dataTypeBox")
        Me.dataTypeBox.Name = "dataTypeBox"
        '
        'curPeriodBox
        '
        resources.ApplyResources(Me.curPeriodBox, "curPeriodBox")
        Me.curPeriodBox.Name = "curPeriodBox"
        Me.curPeriodBox.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.off_button)
        Me.GroupBox1.Controls.Add(Me.rw_button)
        Me.GroupBox1.Controls.Add(Me.wo_button)
        Me.GroupBox1.Controls.Add(Me.ro_button)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'off_button
        '
        resources.ApplyResources(Me.off_button, "off_button")
        Me.off_button.Name = "off_button"
        Me.off_button.UseVisualStyleBackColor = True
        '
        'rw_button
        '
        resources.ApplyResources(Me.rw_button, "rw_button")
        Me.rw_button.Name = "rw_button"
        Me.rw_button.UseVisualStyleBackColor = True
        '
        'wo_button
        '
        resources.ApplyResources(Me.wo_button, "wo_button")
        Me.wo_button.Name = "wo_button"
        Me.wo_button.UseVisualStyleBackColor = True
        '
        'ro_button
        '
        resources.ApplyResources(Me.ro_button, "ro_button")
        Me.ro_button.Checked = True
        Me.ro_button.Name = "ro_button"
        Me.ro_button.TabStop = True
        Me.ro_button.UseVisualStyleBackColor = True
        '
        'ok_button
        '
        resources.ApplyResources(Me.ok_button, "ok_button")
        Me.ok_button.Name = "ok_button"
        Me.ok_button.UseVisualStyleBackColor = True
        '
        'cancel_button
        '
        Me.cancel_button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.cancel_button, "cancel_button")
        Me.cancel_button.Name = "cancel_button"
        Me.cancel_button.UseVisualStyleBackColor = True
        '
        'fieldAliasBox
        '
        resources.ApplyResources(Me.fieldAliasBox, "fieldAliasBox")
        Me.fieldAliasBox.Name = "fieldAliasBox"
        '
        'statusBar
        '
        Me.statusBar.BackColor = System.Drawing.SystemColors.Control
        Me.statusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusLabel})
        resources.ApplyResources(Me.statusBar, "statusBar")
        Me.statusBar.Name = "statusBar"
        Me.statusBar.SizingGrip = False
        '
        'StatusLabel
        '
        Me.StatusLabel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.StatusLabel.Name = "StatusLabel"
        resources.ApplyResources(Me.StatusLabel, "StatusLabel")
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'resourceList
        '
        resources.ApplyResources(Me.resourceList, "resourceList")
        Me.resourceList.Name = "resourceList"
        Me.resourceList.SelectedValue = Nothing
        Me.resourceList.SelectionMode = System.Windows.Forms.SelectionMode.One
        '
        'resButton
        '
        resources.ApplyResources(Me.resButton, "resButton")
        Me.resButton.Name = "resButton"
        Me.resButton.TabStop = True
        Me.resButton.UseVisualStyleBackColor = True
        '
        'groupResButton
        '
        resources.ApplyResources(Me.groupResButton, "groupResButton")
        Me.groupResButton.Name = "groupResButton"
        Me.groupResButton.TabStop = True
        Me.groupResButton.UseVisualStyleBackColor = True
        '
        'xerExportBox
        '
        resources.ApplyResources(Me.xerExportBox, "xerExportBox")
        Me.xerExportBox.Name = "xerExportBox"
        Me.xerExportBox.UseVisualStyleBackColor = True
        '
        'EditVisualColumns
        '
        Me.AcceptButton = Me.ok_button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cancel_button
        Me.Controls.Add(Me.xerExportBox)
        Me.Controls.Add(Me.groupResButton)
        Me.Controls.Add(Me.resButton)
        Me.Controls.Add(Me.resourceList)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.statusBar)
        Me.Controls.Add(Me.fieldAliasBox)
        Me.Controls.Add(Me.cancel_button)
        Me.Controls.Add(Me.ok_button)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.curPeriodBox)
        Me.Controls.Add(Me.dataTypeBox)
        Me.Controls.Add(Me.fieldBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "EditVisualColumns"
        CType(Me.fieldsView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.statusBar.ResumeLayout(False)
        Me.statusBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents fieldBox As System.Windows.Forms.ComboBox
    Friend WithEvents dataTypeBox As System.Windows.Forms.ComboBox
    Friend WithEvents fieldsView As System.Data.DataView
    Friend WithEvents curPeriodBox As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rw_button As System.Windows.Forms.RadioButton
    Friend WithEvents wo_button As System.Windows.Forms.RadioButton
    Friend WithEvents ro_button As System.Windows.Forms.RadioButton
    Friend WithEvents ok_button As System.Windows.Forms.Button
    Friend WithEvents cancel_button As System.Windows.Forms.Button
    Friend WithEvents fieldAliasBox As System.Windows.Forms.TextBox
    Friend WithEvents off_button As System.Windows.Forms.RadioButton
    Friend WithEvents statusBar As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents resourceList As ConstructionProject.ResourceList
    Friend WithEvents resButton As System.Windows.Forms.RadioButton
    Friend WithEvents groupResButton As System.Windows.Forms.RadioButton
    Friend WithEvents xerExportBox As System.Windows.Forms.CheckBox
End Class
