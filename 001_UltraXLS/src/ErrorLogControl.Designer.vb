<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorLogControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ErrorLogControl))
        Me.sc = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvErrorLog = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.rtbException = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbVisibleAll = New System.Windows.Forms.ToolStripButton()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDateCtreate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colShortMessage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.sc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.sc.Panel1.SuspendLayout()
        Me.sc.Panel2.SuspendLayout()
        Me.sc.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgvErrorLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'sc
        '
        Me.sc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sc.Location = New System.Drawing.Point(0, 50)
        Me.sc.Name = "sc"
        '
        'sc.Panel1
        '
        Me.sc.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'sc.Panel2
        '
        Me.sc.Panel2.Controls.Add(Me.TableLayoutPanel1)
        Me.sc.Panel2.Controls.Add(Me.DataGridView2)
        Me.sc.Size = New System.Drawing.Size(811, 421)
        Me.sc.SplitterDistance = 559
        Me.sc.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.dgvErrorLog, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(559, 421)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'dgvErrorLog
        '
        Me.dgvErrorLog.AllowUserToAddRows = False
        Me.dgvErrorLog.AllowUserToDeleteRows = False
        Me.dgvErrorLog.AllowUserToOrderColumns = True
        Me.dgvErrorLog.AllowUserToResizeRows = False
        Me.dgvErrorLog.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvErrorLog.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvErrorLog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvErrorLog.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colId, Me.colDateCtreate, Me.colShortMessage})
        Me.dgvErrorLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvErrorLog.Location = New System.Drawing.Point(3, 30)
        Me.dgvErrorLog.MultiSelect = False
        Me.dgvErrorLog.Name = "dgvErrorLog"
        Me.dgvErrorLog.ReadOnly = True
        Me.dgvErrorLog.RowHeadersVisible = False
        Me.dgvErrorLog.Size = New System.Drawing.Size(553, 388)
        Me.dgvErrorLog.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(553, 27)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Список ошибок:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.rtbException, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(248, 421)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'rtbException
        '
        Me.rtbException.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbException.Location = New System.Drawing.Point(3, 30)
        Me.rtbException.Name = "rtbException"
        Me.rtbException.Size = New System.Drawing.Size(242, 388)
        Me.rtbException.TabIndex = 1
        Me.rtbException.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(242, 27)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Полный текст ошибки:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(-563, 3)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView2.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRefresh, Me.tsbVisibleAll})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(811, 50)
        Me.ToolStrip1.TabIndex = 2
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
        'tsbVisibleAll
        '
        Me.tsbVisibleAll.BackColor = System.Drawing.Color.LightSkyBlue
        Me.tsbVisibleAll.Checked = True
        Me.tsbVisibleAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsbVisibleAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbVisibleAll.Image = CType(resources.GetObject("tsbVisibleAll.Image"), System.Drawing.Image)
        Me.tsbVisibleAll.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbVisibleAll.Name = "tsbVisibleAll"
        Me.tsbVisibleAll.Size = New System.Drawing.Size(130, 47)
        Me.tsbVisibleAll.Text = "Показать все ошибки"
        '
        'colId
        '
        Me.colId.DataPropertyName = "Id"
        Me.colId.HeaderText = "Id"
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        '
        'colDateCtreate
        '
        Me.colDateCtreate.DataPropertyName = "DateCreate"
        Me.colDateCtreate.HeaderText = "Дата возникновения"
        Me.colDateCtreate.Name = "colDateCtreate"
        Me.colDateCtreate.ReadOnly = True
        '
        'colShortMessage
        '
        Me.colShortMessage.DataPropertyName = "ShortMessage"
        Me.colShortMessage.HeaderText = "Краткий текст ошибки"
        Me.colShortMessage.Name = "colShortMessage"
        Me.colShortMessage.ReadOnly = True
        '
        'ErrorLogControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.sc)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "ErrorLogControl"
        Me.Size = New System.Drawing.Size(811, 471)
        Me.sc.Panel1.ResumeLayout(False)
        Me.sc.Panel2.ResumeLayout(False)
        CType(Me.sc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.sc.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.dgvErrorLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sc As System.Windows.Forms.SplitContainer
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents rtbException As System.Windows.Forms.RichTextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dgvErrorLog As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbVisibleAll As System.Windows.Forms.ToolStripButton
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDateCtreate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colShortMessage As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
