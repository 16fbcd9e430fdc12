<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchemeManagerControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchemeManagerControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvScheme = New System.Windows.Forms.DataGridView()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCompositeClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSchemeClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMasterImage = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colSchemeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTableId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColBookId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSheetId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColStartCell = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCreate = New System.Windows.Forms.ToolStripButton()
        Me.tsbCreateMD = New System.Windows.Forms.ToolStripButton()
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton()
        Me.scScheme = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.scScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scScheme.Panel1.SuspendLayout()
        Me.scScheme.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgvScheme, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 50)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(177, 428)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'dgvScheme
        '
        Me.dgvScheme.AllowUserToAddRows = False
        Me.dgvScheme.AllowUserToDeleteRows = False
        Me.dgvScheme.AllowUserToOrderColumns = True
        Me.dgvScheme.AllowUserToResizeRows = False
        Me.dgvScheme.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvScheme.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvScheme.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvScheme.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colId, Me.colCompositeClass, Me.colSchemeClass, Me.colMasterImage, Me.colSchemeName, Me.ColTableId, Me.ColBookId, Me.ColSheetId, Me.ColStartCell})
        Me.dgvScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvScheme.Location = New System.Drawing.Point(3, 3)
        Me.dgvScheme.MultiSelect = False
        Me.dgvScheme.Name = "dgvScheme"
        Me.dgvScheme.ReadOnly = True
        Me.dgvScheme.RowHeadersVisible = False
        Me.dgvScheme.Size = New System.Drawing.Size(171, 422)
        Me.dgvScheme.TabIndex = 0
        '
        'colId
        '
        Me.colId.DataPropertyName = "Id"
        Me.colId.HeaderText = "Id"
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        '
        'colCompositeClass
        '
        Me.colCompositeClass.DataPropertyName = "CompositeClass"
        Me.colCompositeClass.HeaderText = "CompositeClass"
        Me.colCompositeClass.Name = "colCompositeClass"
        Me.colCompositeClass.ReadOnly = True
        Me.colCompositeClass.Visible = False
        '
        'colSchemeClass
        '
        Me.colSchemeClass.DataPropertyName = "SchemeClass"
        Me.colSchemeClass.HeaderText = "SchemeClass"
        Me.colSchemeClass.Name = "colSchemeClass"
        Me.colSchemeClass.ReadOnly = True
        Me.colSchemeClass.Visible = False
        '
        'colMasterImage
        '
        Me.colMasterImage.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colMasterImage.HeaderText = ""
        Me.colMasterImage.Image = My.Resources.Images.CleanBackground
        Me.colMasterImage.MinimumWidth = 19
        Me.colMasterImage.Name = "colMasterImage"
        Me.colMasterImage.ReadOnly = True
        Me.colMasterImage.Width = 19
        '
        'colSchemeName
        '
        Me.colSchemeName.DataPropertyName = "SchemeName"
        Me.colSchemeName.HeaderText = "Название"
        Me.colSchemeName.Name = "colSchemeName"
        Me.colSchemeName.ReadOnly = True
        '
        'ColTableId
        '
        Me.ColTableId.DataPropertyName = "TableId"
        Me.ColTableId.HeaderText = "TableId"
        Me.ColTableId.Name = "ColTableId"
        Me.ColTableId.ReadOnly = True
        Me.ColTableId.Visible = False
        '
        'ColBookId
        '
        Me.ColBookId.DataPropertyName = "BookId"
        Me.ColBookId.HeaderText = "BookId"
        Me.ColBookId.Name = "ColBookId"
        Me.ColBookId.ReadOnly = True
        Me.ColBookId.Visible = False
        '
        'ColSheetId
        '
        Me.ColSheetId.DataPropertyName = "SheetId"
        Me.ColSheetId.HeaderText = "SheetId"
        Me.ColSheetId.Name = "ColSheetId"
        Me.ColSheetId.ReadOnly = True
        Me.ColSheetId.Visible = False
        '
        'ColStartCell
        '
        Me.ColStartCell.DataPropertyName = "StartCell"
        Me.ColStartCell.HeaderText = "StartCell"
        Me.ColStartCell.Name = "ColStartCell"
        Me.ColStartCell.ReadOnly = True
        Me.ColStartCell.Visible = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCreate, Me.tsbCreateMD, Me.tsbDelete})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(177, 50)
        Me.ToolStrip1.TabIndex = 1
        Me.ToolStrip1.Text = "ToolStrip1"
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
        'tsbCreateMD
        '
        Me.tsbCreateMD.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCreateMD.Image = CType(resources.GetObject("tsbCreateMD.Image"), System.Drawing.Image)
        Me.tsbCreateMD.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCreateMD.Name = "tsbCreateMD"
        Me.tsbCreateMD.Size = New System.Drawing.Size(84, 47)
        Me.tsbCreateMD.Text = "Создать сост."
        Me.tsbCreateMD.ToolTipText = "Создать составное представление"
        '
        'tsbDelete
        '
        Me.tsbDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbDelete.Image = CType(resources.GetObject("tsbDelete.Image"), System.Drawing.Image)
        Me.tsbDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDelete.Name = "tsbDelete"
        Me.tsbDelete.Size = New System.Drawing.Size(55, 19)
        Me.tsbDelete.Text = "Удалить"
        '
        'scScheme
        '
        Me.scScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scScheme.Location = New System.Drawing.Point(0, 0)
        Me.scScheme.Name = "scScheme"
        '
        'scScheme.Panel1
        '
        Me.scScheme.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.scScheme.Panel1.Controls.Add(Me.ToolStrip1)
        Me.scScheme.Size = New System.Drawing.Size(897, 478)
        Me.scScheme.SplitterDistance = 177
        Me.scScheme.TabIndex = 2
        '
        'SchemeManagerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.scScheme)
        Me.Name = "SchemeManagerControl"
        Me.Size = New System.Drawing.Size(897, 478)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.dgvScheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.scScheme.Panel1.ResumeLayout(False)
        CType(Me.scScheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scScheme.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Private WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents dgvScheme As System.Windows.Forms.DataGridView
    Friend WithEvents tsbCreate As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCompositeClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSchemeClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMasterImage As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colSchemeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTableId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColBookId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSheetId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColStartCell As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents scScheme As System.Windows.Forms.SplitContainer
    Friend WithEvents tsbCreateMD As System.Windows.Forms.ToolStripButton

End Class
