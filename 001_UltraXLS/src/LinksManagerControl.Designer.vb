<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinksManagerControl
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LinksManagerControl))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsb_Create = New System.Windows.Forms.ToolStripButton()
        Me.tsb_Delete = New System.Windows.Forms.ToolStripButton()
        Me.XlsMetadataTableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XLS = New UltraXLS.XLS()
        Me.Xls_LinksBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Xls_Metadata_TableTableAdapter = New UltraXLS.XLSTableAdapters.xls_Metadata_TableTableAdapter()
        Me.Xls_LinksTableAdapter = New UltraXLS.XLSTableAdapters.xls_LinksTableAdapter()
        Me.TableAdapterManager = New UltraXLS.XLSTableAdapters.TableAdapterManager()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.dgvLinks = New System.Windows.Forms.DataGridView()
        Me.colParentTableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colChildField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.linksEditorControl = New UltraXLS.LinksEditorControl()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.XlsMetadataTableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XLS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Xls_LinksBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgvLinks, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRefresh, Me.tsb_Create, Me.tsb_Delete})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.MinimumSize = New System.Drawing.Size(0, 50)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip1.Size = New System.Drawing.Size(246, 50)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRefresh.Image = CType(resources.GetObject("tsbRefresh.Image"), System.Drawing.Image)
        Me.tsbRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbRefresh.Name = "tsbRefresh"
        Me.tsbRefresh.Size = New System.Drawing.Size(65, 47)
        Me.tsbRefresh.Text = "Обновить"
        '
        'tsb_Create
        '
        Me.tsb_Create.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsb_Create.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb_Create.Image = CType(resources.GetObject("tsb_Create.Image"), System.Drawing.Image)
        Me.tsb_Create.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb_Create.Name = "tsb_Create"
        Me.tsb_Create.Size = New System.Drawing.Size(54, 47)
        Me.tsb_Create.Text = "Создать"
        '
        'tsb_Delete
        '
        Me.tsb_Delete.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsb_Delete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb_Delete.Image = CType(resources.GetObject("tsb_Delete.Image"), System.Drawing.Image)
        Me.tsb_Delete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsb_Delete.Name = "tsb_Delete"
        Me.tsb_Delete.Size = New System.Drawing.Size(55, 47)
        Me.tsb_Delete.Text = "Удалить"
        '
        'XlsMetadataTableBindingSource
        '
        Me.XlsMetadataTableBindingSource.DataMember = "xls_Metadata_Table"
        Me.XlsMetadataTableBindingSource.DataSource = Me.XLS
        '
        'XLS
        '
        Me.XLS.DataSetName = "XLS"
        Me.XLS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Xls_LinksBindingSource
        '
        Me.Xls_LinksBindingSource.DataMember = "xls_Links"
        Me.Xls_LinksBindingSource.DataSource = Me.XLS
        '
        'Xls_Metadata_TableTableAdapter
        '
        Me.Xls_Metadata_TableTableAdapter.ClearBeforeFill = True
        '
        'Xls_LinksTableAdapter
        '
        Me.Xls_LinksTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = UltraXLS.XLSTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.xls_Links_FieldsTableAdapter = Nothing
        Me.TableAdapterManager.xls_LinksTableAdapter = Me.Xls_LinksTableAdapter
        Me.TableAdapterManager.xls_Metadata_FieldsTableAdapter = Nothing
        Me.TableAdapterManager.xls_Metadata_TableTableAdapter = Me.Xls_Metadata_TableTableAdapter
        Me.TableAdapterManager.xls_PeriodTableAdapter = Nothing
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgvLinks)
        Me.SplitContainer1.Panel1.Controls.Add(Me.ToolStrip1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.linksEditorControl)
        Me.SplitContainer1.Size = New System.Drawing.Size(804, 361)
        Me.SplitContainer1.SplitterDistance = 246
        Me.SplitContainer1.TabIndex = 2
        '
        'dgvLinks
        '
        Me.dgvLinks.AllowUserToAddRows = False
        Me.dgvLinks.AllowUserToDeleteRows = False
        Me.dgvLinks.AllowUserToOrderColumns = True
        Me.dgvLinks.AllowUserToResizeRows = False
        Me.dgvLinks.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvLinks.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvLinks.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvLinks.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colParentTableName, Me.colChildField, Me.colId})
        Me.dgvLinks.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvLinks.Location = New System.Drawing.Point(0, 50)
        Me.dgvLinks.MultiSelect = False
        Me.dgvLinks.Name = "dgvLinks"
        Me.dgvLinks.ReadOnly = True
        Me.dgvLinks.RowHeadersVisible = False
        Me.dgvLinks.Size = New System.Drawing.Size(246, 311)
        Me.dgvLinks.TabIndex = 7
        '
        'colParentTableName
        '
        Me.colParentTableName.DataPropertyName = "ParentTableName"
        Me.colParentTableName.FillWeight = 134.7716!
        Me.colParentTableName.HeaderText = "Родительская таблица"
        Me.colParentTableName.Name = "colParentTableName"
        Me.colParentTableName.ReadOnly = True
        '
        'colChildField
        '
        Me.colChildField.DataPropertyName = "ChildTableName"
        Me.colChildField.FillWeight = 134.7716!
        Me.colChildField.HeaderText = "Дочерняя таблица"
        Me.colChildField.Name = "colChildField"
        Me.colChildField.ReadOnly = True
        '
        'colId
        '
        Me.colId.DataPropertyName = "Id"
        Me.colId.HeaderText = "Id"
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        '
        'linksEditorControl
        '
        Me.linksEditorControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.linksEditorControl.Location = New System.Drawing.Point(0, 0)
        Me.linksEditorControl.Name = "linksEditorControl"
        Me.linksEditorControl.Size = New System.Drawing.Size(554, 361)
        Me.linksEditorControl.TabIndex = 0
        '
        'LinksManagerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "LinksManagerControl"
        Me.Size = New System.Drawing.Size(804, 361)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.XlsMetadataTableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XLS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Xls_LinksBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgvLinks, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsb_Create As ToolStripButton
    Friend WithEvents tsb_Delete As ToolStripButton
    Friend WithEvents XLS As XLS
    Friend WithEvents XlsMetadataTableBindingSource As BindingSource
    Friend WithEvents Xls_Metadata_TableTableAdapter As XLSTableAdapters.xls_Metadata_TableTableAdapter
    Friend WithEvents Xls_LinksBindingSource As BindingSource
    Friend WithEvents Xls_LinksTableAdapter As XLSTableAdapters.xls_LinksTableAdapter
    Friend WithEvents TableAdapterManager As XLSTableAdapters.TableAdapterManager
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents tsbRefresh As ToolStripButton
    Friend WithEvents linksEditorControl As LinksEditorControl
    Friend WithEvents dgvLinks As DataGridView
    Friend WithEvents colParentTableName As DataGridViewTextBoxColumn
    Friend WithEvents colChildField As DataGridViewTextBoxColumn
    Friend WithEvents colId As DataGridViewTextBoxColumn
End Class
