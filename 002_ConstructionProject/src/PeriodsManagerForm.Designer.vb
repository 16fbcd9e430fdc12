<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeriodsManager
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

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PeriodsManager))
		Me.periodsGridView = New System.Windows.Forms.DataGridView()
		Me.PeriodLabel = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.StartDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.EndDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
		Me.Clsd = New System.Windows.Forms.DataGridViewCheckBoxColumn()
		Me.periodsView = New System.Data.DataView()
		Me.saveBtn = New System.Windows.Forms.Button()
		Me.cancelBtn = New System.Windows.Forms.Button()
		Me.Panel1 = New System.Windows.Forms.Panel()
		Me.Panel2 = New System.Windows.Forms.Panel()
		Me.createBulkBtn = New System.Windows.Forms.Button()
		Me.periodSuffixLabel = New System.Windows.Forms.Label()
		Me.periodIdLabel = New System.Windows.Forms.Label()
		Me.periodPrefixLabel = New System.Windows.Forms.Label()
		Me.periodSuffixBox = New System.Windows.Forms.TextBox()
		Me.firstPeriodIdBox = New System.Windows.Forms.TextBox()
		Me.periodPrefixBox = New System.Windows.Forms.TextBox()
		Me.periodDurationLabel = New System.Windows.Forms.Label()
		Me.periodStartLabel = New System.Windows.Forms.Label()
		Me.periodNumberLabel = New System.Windows.Forms.Label()
		Me.periodStartBox = New System.Windows.Forms.DateTimePicker()
		Me.periodDurationBox = New System.Windows.Forms.TextBox()
		Me.periodCountBox = New System.Windows.Forms.TextBox()
		Me.Panel3 = New System.Windows.Forms.Panel()
		Me.periodsContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
		Me.InsertBeforeContextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.InsertAfterContextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DeleteContextMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		CType(Me.periodsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.periodsView, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.Panel1.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.Panel3.SuspendLayout()
		Me.periodsContextMenu.SuspendLayout()
		Me.SuspendLayout()
		'
		'periodsGridView
		'
		Me.periodsGridView.AllowUserToAddRows = False
		Me.periodsGridView.AutoGenerateColumns = False
		Me.periodsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
		Me.periodsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
		Me.periodsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PeriodLabel, Me.StartDate, Me.EndDate, Me.Clsd})
		Me.periodsGridView.DataSource = Me.periodsView
		resources.ApplyResources(Me.periodsGridView, "periodsGridView")
		Me.periodsGridView.Name = "periodsGridView"
		'
		'PeriodLabel
		'
		resources.ApplyResources(Me.PeriodLabel, "PeriodLabel")
		Me.PeriodLabel.Name = "PeriodLabel"
		'
		'StartDate
		'
		resources.ApplyResources(Me.StartDate, "StartDate")
		Me.StartDate.Name = "StartDate"
		'
		'EndDate
		'
		resources.ApplyResources(Me.EndDate, "EndDate")
		Me.EndDate.Name = "EndDate"
		'
		'Clsd
		'
		resources.ApplyResources(Me.Clsd, "Clsd")
		Me.Clsd.Name = "Clsd"
		Me.Clsd.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
		Me.Clsd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
		'
		'saveBtn
		'
		resources.ApplyResources(Me.saveBtn, "saveBtn")
		Me.saveBtn.Name = "saveBtn"
		Me.saveBtn.UseVisualStyleBackColor = True
		'
		'cancelBtn
		'
		resources.ApplyResources(Me.cancelBtn, "cancelBtn")
		Me.cancelBtn.Name = "cancelBtn"
		Me.cancelBtn.UseVisualStyleBackColor = True
		'
		'Panel1
		'
		Me.Panel1.Controls.Add(Me.cancelBtn)
		Me.Panel1.Controls.Add(Me.saveBtn)
		resources.ApplyResources(Me.Panel1, "Panel1")
		Me.Panel1.Name = "Panel1"
		'
		'Panel2
		'
		Me.Panel2.Controls.Add(Me.createBulkBtn)
		Me.Panel2.Controls.Add(Me.periodSuffixLabel)
		Me.Panel2.Controls.Add(Me.periodIdLabel)
		Me.Panel2.Controls.Add(Me.periodPrefixLabel)
		Me.Panel2.Controls.Add(Me.periodSuffixBox)
		Me.Panel2.Controls.Add(Me.firstPeriodIdBox)
		Me.Panel2.Controls.Add(Me.periodPrefixBox)
		Me.Panel2.Controls.Add(Me.periodDurationLabel)
		Me.Panel2.Controls.Add(Me.periodStartLabel)
		Me.Panel2.Controls.Add(Me.periodNumberLabel)
		Me.Panel2.Controls.Add(Me.periodStartBox)
		Me.Panel2.Controls.Add(Me.periodDurationBox)
		Me.Panel2.Controls.Add(Me.periodCountBox)
		resources.ApplyResources(Me.Panel2, "Panel2")
		Me.Panel2.Name = "Panel2"
		'
		'createBulkBtn
		'
		resources.ApplyResources(Me.createBulkBtn, "createBulkBtn")
		Me.createBulkBtn.Name = "createBulkBtn"
		Me.createBulkBtn.UseVisualStyleBackColor = True
		'
		'periodSuffixLabel
		'
		resources.ApplyResources(Me.periodSuffixLabel, "periodSuffixLabel")
		Me.periodSuffixLabel.Name = "periodSuffixLabel"
		'
		'periodIdLabel
		'
		resources.ApplyResources(Me.periodIdLabel, "periodIdLabel")
		Me.periodIdLabel.Name = "periodIdLabel"
		'
		'periodPrefixLabel
		'
		resources.ApplyResources(Me.periodPrefixLabel, "periodPrefixLabel")
		Me.periodPrefixLabel.Name = "periodPrefixLabel"
		'
		'periodSuffixBox
		'
		resources.ApplyResources(Me.periodSuffixBox, "periodSuffixBox")
		Me.periodSuffixBox.Name = "periodSuffixBox"
		'
		'firstPeriodIdBox
		'
		resources.ApplyResources(Me.firstPeriodIdBox, "firstPeriodIdBox")
		Me.firstPeriodIdBox.Name = "firstPeriodIdBox"
		'
		'periodPrefixBox
		'
		resources.ApplyResources(Me.periodPrefixBox, "periodPrefixBox")
		Me.periodPrefixBox.Name = "periodPrefixBox"
		'
		'periodDurationLabel
		'
		resources.ApplyResources(Me.periodDurationLabel, "periodDurationLabel")
		Me.periodDurationLabel.Name = "periodDurationLabel"
		'
		'periodStartLabel
		'
		resources.ApplyResources(Me.periodStartLabel, "periodStartLabel")
		Me.periodStartLabel.Name = "periodStartLabel"
		'
		'periodNumberLabel
		'
		resources.ApplyResources(Me.periodNumberLabel, "periodNumberLabel")
		Me.periodNumberLabel.Name = "periodNumberLabel"
		'
		'periodStartBox
		'
		Me.periodStartBox.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
		resources.ApplyResources(Me.periodStartBox, "periodStartBox")
		Me.periodStartBox.Name = "periodStartBox"
		'
		'periodDurationBox
		'
		resources.ApplyResources(Me.periodDurationBox, "periodDurationBox")
		Me.periodDurationBox.Name = "periodDurationBox"
		'
		'periodCountBox
		'
		resources.ApplyResources(Me.periodCountBox, "periodCountBox")
		Me.periodCountBox.Name = "periodCountBox"
		'
		'Panel3
		'
		Me.Panel3.Controls.Add(Me.periodsGridView)
		resources.ApplyResources(Me.Panel3, "Panel3")
		Me.Panel3.Name = "Panel3"
		'
		'periodsContextMenu
		'
		Me.periodsContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InsertBeforeContextMenuItem, Me.InsertAfterContextMenuItem, Me.DeleteContextMenuItem})
		Me.periodsContextMenu.Name = "ContextMenuStrip1"
		resources.ApplyResources(Me.periodsContextMenu, "periodsContextMenu")
		'
		'InsertBeforeContextMenuItem
		'
		Me.InsertBeforeContextMenuItem.Name = "InsertBeforeContextMenuItem"
		resources.ApplyResources(Me.InsertBeforeContextMenuItem, "InsertBeforeContextMenuItem")
		'
		'InsertAfterContextMenuItem
		'
		Me.InsertAfterContextMenuItem.Name = "InsertAfterContextMenuItem"
		resources.ApplyResources(Me.InsertAfterContextMenuItem, "InsertAfterContextMenuItem")
		'
		'DeleteContextMenuItem
		'
		Me.DeleteContextMenuItem.Name = "DeleteContextMenuItem"
		resources.ApplyResources(Me.DeleteContextMenuItem, "DeleteContextMenuItem")
		'
		'PeriodsManager
		'
		resources.ApplyResources(Me, "$this")
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.Controls.Add(Me.Panel3)
		Me.Controls.Add(Me.Panel2)
		Me.Controls.Add(Me.Panel1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Name = "PeriodsManager"
		CType(Me.periodsGridView, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.periodsView, System.ComponentModel.ISupportInitialize).EndInit()
		Me.Panel1.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		Me.Panel2.PerformLayout()
		Me.Panel3.ResumeLayout(False)
		Me.periodsContextMenu.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
    Friend WithEvents periodsGridView As System.Windows.Forms.DataGridView

    Friend WithEvents saveBtn As System.Windows.Forms.Button
    Friend WithEvents cancelBtn As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents periodSuffixLabel As System.Windows.Forms.Label
    Friend WithEvents periodIdLabel As System.Windows.Forms.Label
    Friend WithEvents periodPrefixLabel As System.Windows.Forms.Label
    Friend WithEvents periodSuffixBox As System.Windows.Forms.TextBox
    Friend WithEvents firstPeriodIdBox As System.Windows.Forms.TextBox
    Friend WithEvents periodPrefixBox As System.Windows.Forms.TextBox
    Friend WithEvents periodDurationLabel As System.Windows.Forms.Label
    Friend WithEvents periodStartLabel As System.Windows.Forms.Label
    Friend WithEvents periodNumberLabel As System.Windows.Forms.Label
    Friend WithEvents periodStartBox As System.Windows.Forms.DateTimePicker
    Friend WithEvents periodDurationBox As System.Windows.Forms.TextBox
    Friend WithEvents periodCountBox As System.Windows.Forms.TextBox
    Friend WithEvents createBulkBtn As System.Windows.Forms.Button
    Friend WithEvents periodsContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents InsertBeforeContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InsertAfterContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteContextMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents periodsView As System.Data.DataView
    Friend WithEvents PeriodLabel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents StartDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EndDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Clsd As System.Windows.Forms.DataGridViewCheckBoxColumn
End Class
