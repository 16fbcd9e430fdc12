<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConstructorControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormConstructorControl))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbCreate = New System.Windows.Forms.ToolStripButton()
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton()
        Me.scProcessor = New System.Windows.Forms.SplitContainer()
        Me.dgvForms = New System.Windows.Forms.DataGridView()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.formEditorControl = New UltraXLS.FormEditorControl()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.scProcessor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.scProcessor.Panel1.SuspendLayout()
        Me.scProcessor.Panel2.SuspendLayout()
        Me.scProcessor.SuspendLayout()
        CType(Me.dgvForms, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRefresh, Me.tsbCreate, Me.tsbDelete})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(154, 50)
        Me.ToolStrip1.TabIndex = 0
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
        Me.tsbDelete.Size = New System.Drawing.Size(55, 19)
        Me.tsbDelete.Text = "Удалить"
        '
        'scProcessor
        '
        Me.scProcessor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.scProcessor.Location = New System.Drawing.Point(0, 0)
        Me.scProcessor.Name = "scProcessor"
        '
        'scProcessor.Panel1
        '
        Me.scProcessor.Panel1.Controls.Add(Me.dgvForms)
        Me.scProcessor.Panel1.Controls.Add(Me.ToolStrip1)
        '
        'scProcessor.Panel2
        '
        Me.scProcessor.Panel2.Controls.Add(Me.formEditorControl)
        Me.scProcessor.Size = New System.Drawing.Size(824, 397)
        Me.scProcessor.SplitterDistance = 154
        Me.scProcessor.TabIndex = 1
        '
        'dgvForms
        '
        Me.dgvForms.AllowUserToAddRows = False
        Me.dgvForms.AllowUserToDeleteRows = False
        Me.dgvForms.AllowUserToOrderColumns = True
        Me.dgvForms.AllowUserToResizeRows = False
        Me.dgvForms.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvForms.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvForms.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvForms.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colId, Me.colName})
        Me.dgvForms.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvForms.Location = New System.Drawing.Point(0, 50)
        Me.dgvForms.MultiSelect = False
        Me.dgvForms.Name = "dgvForms"
        Me.dgvForms.ReadOnly = True
        Me.dgvForms.RowHeadersVisible = False
        Me.dgvForms.Size = New System.Drawing.Size(154, 347)
        Me.dgvForms.TabIndex = 1
        '
        'colId
        '
        Me.colId.DataPropertyName = "Id"
        Me.colId.HeaderText = "Id"
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        '
        'colName
        '
        Me.colName.DataPropertyName = "Name"
        Me.colName.HeaderText = "Название"
        Me.colName.Name = "colName"
        Me.colName.ReadOnly = True
        '
        'formEditorControl
        '
        Me.formEditorControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.formEditorControl.Location = New System.Drawing.Point(0, 0)
        Me.formEditorControl.Name = "formEditorControl"
        Me.formEditorControl.Size = New System.Drawing.Size(666, 397)
        Me.formEditorControl.TabIndex = 0
        '
        'FormConstructorControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.scProcessor)
        Me.Name = "FormConstructorControl"
        Me.Size = New System.Drawing.Size(824, 397)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.scProcessor.Panel1.ResumeLayout(False)
        Me.scProcessor.Panel2.ResumeLayout(False)
        CType(Me.scProcessor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.scProcessor.ResumeLayout(False)
        CType(Me.dgvForms, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents scProcessor As System.Windows.Forms.SplitContainer
    Friend WithEvents dgvForms As System.Windows.Forms.DataGridView
    Friend WithEvents formEditorControl As UltraXLS.FormEditorControl
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton

    Friend WithEvents tsbCreate As System.Windows.Forms.ToolStripButton

    Friend WithEvents tsbDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
