<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadFromMailer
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoadFromMailer))
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DocumentsGridView = New System.Windows.Forms.DataGridView()
        Me.ReceivedDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SenderEMail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SenderName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FullFileName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Processed = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SenderID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OriginalFileName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocumentsView = New System.Data.DataView()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ProcessToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BtnLoad = New System.Windows.Forms.Button()
        Me.Cancel = New System.Windows.Forms.Button()
        Me.toLabel = New System.Windows.Forms.Label()
        Me.fromLabel = New System.Windows.Forms.Label()
        Me.periodEnd = New System.Windows.Forms.DateTimePicker()
        Me.periodStart = New System.Windows.Forms.DateTimePicker()
        Me.showProcessed = New System.Windows.Forms.CheckBox()
        Me.dateFilter = New System.Windows.Forms.CheckBox()
        Me.SelectAll = New System.Windows.Forms.Button()
        CType(Me.DocumentsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentsView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DocumentsGridView
        '
        Me.DocumentsGridView.AccessibleDescription = Nothing
        Me.DocumentsGridView.AccessibleName = Nothing
        Me.DocumentsGridView.AllowUserToAddRows = False
        Me.DocumentsGridView.AllowUserToDeleteRows = False
        Me.DocumentsGridView.AllowUserToOrderColumns = True
        resources.ApplyResources(Me.DocumentsGridView, "DocumentsGridView")
        Me.DocumentsGridView.AutoGenerateColumns = False
        Me.DocumentsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DocumentsGridView.BackgroundImage = Nothing
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DocumentsGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.DocumentsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DocumentsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ReceivedDate, Me.SenderEMail, Me.SenderName, Me.FullFileName, Me.Processed, Me.ID, Me.SenderID, Me.OriginalFileName})
        Me.DocumentsGridView.DataSource = Me.DocumentsView
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DocumentsGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.DocumentsGridView.Font = Nothing
        Me.DocumentsGridView.Name = "DocumentsGridView"
        Me.DocumentsGridView.ReadOnly = True
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DocumentsGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.DocumentsGridView.RowHeadersVisible = False
        Me.DocumentsGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.DocumentsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ReceivedDate
        '
        Me.ReceivedDate.FillWeight = 17.0!
        resources.ApplyResources(Me.ReceivedDate, "ReceivedDate")
        Me.ReceivedDate.Name = "ReceivedDate"
        Me.ReceivedDate.ReadOnly = True
        '
        'SenderEMail
        '
        Me.SenderEMail.FillWeight = 15.0!
        resources.ApplyResources(Me.SenderEMail, "SenderEMail")
        Me.SenderEMail.Name = "SenderEMail"
        Me.SenderEMail.ReadOnly = True
        '
        'SenderName
        '
        Me.SenderName.FillWeight = 15.0!
        resources.ApplyResources(Me.SenderName, "SenderName")
        Me.SenderName.Name = "SenderName"
        Me.SenderName.ReadOnly = True
        '
        'FullFileName
        '
        Me.FullFileName.FillWeight = 47.0!
        resources.ApplyResources(Me.FullFileName, "FullFileName")
        Me.FullFileName.Name = "FullFileName"
        Me.FullFileName.ReadOnly = True
        '
        'Processed
        '
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Processed.DefaultCellStyle = DataGridViewCellStyle7
        Me.Processed.FillWeight = 13.0!
        resources.ApplyResources(Me.Processed, "Processed")
        Me.Processed.Name = "Processed"
        Me.Processed.ReadOnly = True
        '
        'ID
        '
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'SenderID
        '
        resources.ApplyResources(Me.SenderID, "SenderID")
        Me.SenderID.Name = "SenderID"
        Me.SenderID.ReadOnly = True
        '
        'OriginalFileName
        '
        resources.ApplyResources(Me.OriginalFileName, "OriginalFileName")
        Me.OriginalFileName.Name = "OriginalFileName"
        Me.OriginalFileName.ReadOnly = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.AccessibleDescription = Nothing
        Me.ContextMenuStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        Me.ContextMenuStrip1.BackgroundImage = Nothing
        Me.ContextMenuStrip1.Font = Nothing
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadToolStripMenuItem, Me.ToolStripSeparator1, Me.ToExcelToolStripMenuItem, Me.ToolStripSeparator2, Me.ProcessToolStripMenuItem, Me.DeleteToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.AccessibleDescription = Nothing
        Me.LoadToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.LoadToolStripMenuItem, "LoadToolStripMenuItem")
        Me.LoadToolStripMenuItem.BackgroundImage = Nothing
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.AccessibleDescription = Nothing
        Me.ToolStripSeparator1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToExcelToolStripMenuItem
        '
        Me.ToExcelToolStripMenuItem.AccessibleDescription = Nothing
        Me.ToExcelToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ToExcelToolStripMenuItem, "ToExcelToolStripMenuItem")
        Me.ToExcelToolStripMenuItem.BackgroundImage = Nothing
        Me.ToExcelToolStripMenuItem.Name = "ToExcelToolStripMenuItem"
        Me.ToExcelToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.AccessibleDescription = Nothing
        Me.ToolStripSeparator2.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ProcessToolStripMenuItem
        '
        Me.ProcessToolStripMenuItem.AccessibleDescription = Nothing
        Me.ProcessToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.ProcessToolStripMenuItem, "ProcessToolStripMenuItem")
        Me.ProcessToolStripMenuItem.BackgroundImage = Nothing
        Me.ProcessToolStripMenuItem.Name = "ProcessToolStripMenuItem"
        Me.ProcessToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.AccessibleDescription = Nothing
        Me.DeleteToolStripMenuItem.AccessibleName = Nothing
        resources.ApplyResources(Me.DeleteToolStripMenuItem, "DeleteToolStripMenuItem")
        Me.DeleteToolStripMenuItem.BackgroundImage = Nothing
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.ShortcutKeyDisplayString = Nothing
        '
        'BtnLoad
        '
        Me.BtnLoad.AccessibleDescription = Nothing
        Me.BtnLoad.AccessibleName = Nothing
        resources.ApplyResources(Me.BtnLoad, "Load")
        Me.BtnLoad.BackgroundImage = Nothing
        Me.BtnLoad.Font = Nothing
        Me.BtnLoad.Name = "Load"
        Me.BtnLoad.UseVisualStyleBackColor = True
        '
        'Cancel
        '
        Me.Cancel.AccessibleDescription = Nothing
        Me.Cancel.AccessibleName = Nothing
        resources.ApplyResources(Me.Cancel, "Cancel")
        Me.Cancel.BackgroundImage = Nothing
        Me.Cancel.Font = Nothing
        Me.Cancel.Name = "Cancel"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'toLabel
        '
        Me.toLabel.AccessibleDescription = Nothing
        Me.toLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.toLabel, "toLabel")
        Me.toLabel.Font = Nothing
        Me.toLabel.Name = "toLabel"
        '
        'fromLabel
        '
        Me.fromLabel.AccessibleDescription = Nothing
        Me.fromLabel.AccessibleName = Nothing
        resources.ApplyResources(Me.fromLabel, "fromLabel")
        Me.fromLabel.Font = Nothing
        Me.fromLabel.Name = "fromLabel"
        '
        'periodEnd
        '
        Me.periodEnd.AccessibleDescription = Nothing
        Me.periodEnd.AccessibleName = Nothing
        resources.ApplyResources(Me.periodEnd, "periodEnd")
        Me.periodEnd.BackgroundImage = Nothing
        Me.periodEnd.CalendarFont = Nothing
        Me.periodEnd.CustomFormat = Nothing
        Me.periodEnd.Font = Nothing
        Me.periodEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.periodEnd.Name = "periodEnd"
        '
        'periodStart
        '
        Me.periodStart.AccessibleDescription = Nothing
        Me.periodStart.AccessibleName = Nothing
        resources.ApplyResources(Me.periodStart, "periodStart")
        Me.periodStart.BackgroundImage = Nothing
        Me.periodStart.CalendarFont = Nothing
        Me.periodStart.CustomFormat = Nothing
        Me.periodStart.Font = Nothing
        Me.periodStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.periodStart.Name = "periodStart"
        '
        'showProcessed
        '
        Me.showProcessed.AccessibleDescription = Nothing
        Me.showProcessed.AccessibleName = Nothing
        resources.ApplyResources(Me.showProcessed, "showProcessed")
        Me.showProcessed.BackgroundImage = Nothing
        Me.showProcessed.Font = Nothing
        Me.showProcessed.Name = "showProcessed"
        Me.showProcessed.UseVisualStyleBackColor = True
        '
        'dateFilter
        '
        Me.dateFilter.AccessibleDescription = Nothing
        Me.dateFilter.AccessibleName = Nothing
        resources.ApplyResources(Me.dateFilter, "dateFilter")
        Me.dateFilter.BackgroundImage = Nothing
        Me.dateFilter.Font = Nothing
        Me.dateFilter.Name = "dateFilter"
        Me.dateFilter.UseVisualStyleBackColor = True
        '
        'SelectAll
        '
        Me.SelectAll.AccessibleDescription = Nothing
        Me.SelectAll.AccessibleName = Nothing
        resources.ApplyResources(Me.SelectAll, "SelectAll")
        Me.SelectAll.BackgroundImage = Nothing
        Me.SelectAll.Font = Nothing
        Me.SelectAll.Name = "SelectAll"
        Me.SelectAll.UseVisualStyleBackColor = True
        '
        'LoadFromMailer
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.SelectAll)
        Me.Controls.Add(Me.dateFilter)
        Me.Controls.Add(Me.showProcessed)
        Me.Controls.Add(Me.toLabel)
        Me.Controls.Add(Me.fromLabel)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.DocumentsGridView)
        Me.Controls.Add(Me.periodStart)
        Me.Controls.Add(Me.BtnLoad)
        Me.Controls.Add(Me.periodEnd)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoadFromMailer"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        CType(Me.DocumentsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentsView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DocumentsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DocumentsView As DataView
    Friend WithEvents BtnLoad As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProcessToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents toLabel As System.Windows.Forms.Label
    Friend WithEvents fromLabel As System.Windows.Forms.Label
    Friend WithEvents periodEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents periodStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents showProcessed As System.Windows.Forms.CheckBox
    Friend WithEvents dateFilter As System.Windows.Forms.CheckBox
    Friend WithEvents ToExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ReceivedDate As DataGridViewTextBoxColumn
    Friend WithEvents SenderEMail As DataGridViewTextBoxColumn
    Friend WithEvents SenderName As DataGridViewTextBoxColumn
    Friend WithEvents FullFileName As DataGridViewTextBoxColumn
    Friend WithEvents Processed As DataGridViewTextBoxColumn
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents SenderID As DataGridViewTextBoxColumn
    Friend WithEvents OriginalFileName As DataGridViewTextBoxColumn
    Friend WithEvents SelectAll As Button
End Class
