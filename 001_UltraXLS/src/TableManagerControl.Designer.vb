<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TableManagerControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TableManagerControl))
        Me.dgvTable = New System.Windows.Forms.DataGridView()
        Me.colIsTimeScale = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colIcon = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colAliasTable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTypeId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbCreate = New System.Windows.Forms.ToolStripButton()
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.scTables = New System.Windows.Forms.SplitContainer()
        Me.tableEditorControl = New UltraXLS.TableEditorControl()
        CType(Me.dgvTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.scTables, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scTables.Panel1.SuspendLayout()
        Me.scTables.Panel2.SuspendLayout()
        Me.scTables.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgvTable
        '
        Me.dgvTable.AllowUserToAddRows = False
        Me.dgvTable.AllowUserToDeleteRows = False
        Me.dgvTable.AllowUserToOrderColumns = True
        Me.dgvTable.AllowUserToResizeRows = False
        Me.dgvTable.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvTable.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvTable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colIsTimeScale, Me.colIcon, Me.colId, Me.colAliasTable, Me.colTypeId})
        Me.dgvTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvTable.Location = New System.Drawing.Point(0, 50)
        Me.dgvTable.MultiSelect = False
        Me.dgvTable.Name = "dgvTable"
        Me.dgvTable.ReadOnly = True
        Me.dgvTable.RowHeadersVisible = False
        Me.dgvTable.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvTable.Size = New System.Drawing.Size(177, 413)
        Me.dgvTable.TabIndex = 0
        '
        'colIsTimeScale
        '
        Me.colIsTimeScale.DataPropertyName = "IsTimeScale"
        Me.colIsTimeScale.HeaderText = "IsTimeScale"
        Me.colIsTimeScale.Name = "colIsTimeScale"
        Me.colIsTimeScale.ReadOnly = True
        Me.colIsTimeScale.Visible = False
        '
        'colIcon
        '
        Me.colIcon.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colIcon.FillWeight = 19.28934!
        Me.colIcon.HeaderText = ""
        Me.colIcon.Image = My.Resources.Images.CleanBackground
        Me.colIcon.MinimumWidth = 19
        Me.colIcon.Name = "colIcon"
        Me.colIcon.ReadOnly = True
        Me.colIcon.Width = 19
        '
        'colId
        '
        Me.colId.DataPropertyName = "Id"
        Me.colId.HeaderText = "Id"
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        '
        'colAliasTable
        '
        Me.colAliasTable.DataPropertyName = "AliasTable"
        Me.colAliasTable.FillWeight = 180.7107!
        Me.colAliasTable.HeaderText = "Название"
        Me.colAliasTable.Name = "colAliasTable"
        Me.colAliasTable.ReadOnly = True
        '
        'colTypeId
        '
        Me.colTypeId.DataPropertyName = "TypeId"
        Me.colTypeId.HeaderText = "TypeId"
        Me.colTypeId.Name = "colTypeId"
        Me.colTypeId.ReadOnly = True
        Me.colTypeId.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRefresh, Me.tsbCreate, Me.tsbDelete})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(177, 50)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRefresh.Image = CType(resources.GetObject("tsbRefresh.Image"), System.Drawing.Image)
        Me.tsbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefresh.Name = "tsbRefresh"
        Me.tsbRefresh.Size = New System.Drawing.Size(65, 47)
        Me.tsbRefresh.Text = "Обновить"
        '
        'tsbCreate
        '
        Me.tsbCreate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCreate.Image = CType(resources.GetObject("tsbCreate.Image"), System.Drawing.Image)
        Me.tsbCreate.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCreate.Name = "tsbCreate"
        Me.tsbCreate.Size = New System.Drawing.Size(54, 47)
        Me.tsbCreate.Text = "Создать"
        '
        'tsbDelete
        '
        Me.tsbDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbDelete.Image = CType(resources.GetObject("tsbDelete.Image"), System.Drawing.Image)
        Me.tsbDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelete.Name = "tsbDelete"
        Me.tsbDelete.Size = New System.Drawing.Size(55, 47)
        Me.tsbDelete.Text = "Удалить"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.DataGridViewImageColumn1.FillWeight = 19.28934!
        Me.DataGridViewImageColumn1.HeaderText = ""
        Me.DataGridViewImageColumn1.Image = My.Resources.Images.CleanBackground
        Me.DataGridViewImageColumn1.MinimumWidth = 19
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        Me.DataGridViewImageColumn1.ReadOnly = True
        Me.DataGridViewImageColumn1.Width = 19
        '
        'scTables
        '
        Me.scTables.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scTables.Location = New System.Drawing.Point(0, 0)
        Me.scTables.Name = "scTables"
        '
        'scTables.Panel1
        '
        Me.scTables.Panel1.Controls.Add(Me.dgvTable)
        Me.scTables.Panel1.Controls.Add(Me.ToolStrip1)
        '
        'scTables.Panel2
        '
        Me.scTables.Panel2.Controls.Add(Me.tableEditorControl)
        Me.scTables.Size = New System.Drawing.Size(889, 463)
        Me.scTables.SplitterDistance = 177
        Me.scTables.TabIndex = 2
        '
        'tableEditorControl
        '
        Me.tableEditorControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tableEditorControl.Location = New System.Drawing.Point(0, 0)
        Me.tableEditorControl.Name = "tableEditorControl"
        Me.tableEditorControl.Size = New System.Drawing.Size(708, 463)
        Me.tableEditorControl.TabIndex = 0
        '
        'TableManagerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.scTables)
        Me.Name = "TableManagerControl"
        Me.Padding = New System.Windows.Forms.Padding(0, 0, 6, 6)
        Me.Size = New System.Drawing.Size(895, 469)
        CType(Me.dgvTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.scTables.Panel1.ResumeLayout(False)
        Me.scTables.Panel2.ResumeLayout(False)
        CType(Me.scTables, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scTables.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvTable As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCreate As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents scTables As System.Windows.Forms.SplitContainer
    Friend WithEvents tableEditorControl As TableEditorControl
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents colIsTimeScale As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colIcon As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colAliasTable As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTypeId As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
