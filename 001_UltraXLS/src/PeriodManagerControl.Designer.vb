<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PeriodManagerControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PeriodManagerControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tslCaption = New System.Windows.Forms.ToolStripLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbPeriodPrefix = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dtpPeriodStart = New System.Windows.Forms.DateTimePicker()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tbPeriodSuffix = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.bCreateBulk = New System.Windows.Forms.Button()
        Me.nudPeriodCount = New System.Windows.Forms.NumericUpDown()
        Me.nudPeriodDuration = New System.Windows.Forms.NumericUpDown()
        Me.nudFirstPeriodId = New System.Windows.Forms.NumericUpDown()
        Me.dgvPeriod = New System.Windows.Forms.DataGridView()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colLabelPeriod = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDateStart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDateEnd = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIsClosed = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colDel = New System.Windows.Forms.DataGridViewImageColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.nudPeriodCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudPeriodDuration, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudFirstPeriodId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 257.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 161.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 180.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 131.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbPeriodPrefix, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dtpPeriodStart, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tbPeriodSuffix, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.bCreateBulk, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.nudPeriodCount, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.nudPeriodDuration, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.nudFirstPeriodId, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvPeriod, 0, 6)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(743, 371)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(251, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Число создаваемых периодов:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.TableLayoutPanel1.SetColumnSpan(Me.ToolStrip1, 4)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.tsbSave, Me.tslCaption})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(729, 50)
        Me.ToolStrip1.TabIndex = 3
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
        Me.tslCaption.Size = New System.Drawing.Size(294, 47)
        Me.tslCaption.Text = "Редактирование учетных пероидов"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(421, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(174, 27)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Префикс:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbPeriodPrefix
        '
        Me.tbPeriodPrefix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbPeriodPrefix.Location = New System.Drawing.Point(601, 63)
        Me.tbPeriodPrefix.Name = "tbPeriodPrefix"
        Me.tbPeriodPrefix.Size = New System.Drawing.Size(125, 20)
        Me.tbPeriodPrefix.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(251, 27)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Дата начала первого периода:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'dtpPeriodStart
        '
        Me.dtpPeriodStart.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpPeriodStart.Location = New System.Drawing.Point(260, 90)
        Me.dtpPeriodStart.Name = "dtpPeriodStart"
        Me.dtpPeriodStart.Size = New System.Drawing.Size(155, 20)
        Me.dtpPeriodStart.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(421, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(174, 27)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Следующий порядковый номер: "
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(3, 114)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(251, 27)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Стандартная длительность периода (в днях):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(421, 114)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(174, 27)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Суффикс:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbPeriodSuffix
        '
        Me.tbPeriodSuffix.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbPeriodSuffix.Location = New System.Drawing.Point(601, 117)
        Me.tbPeriodSuffix.Name = "tbPeriodSuffix"
        Me.tbPeriodSuffix.Size = New System.Drawing.Size(125, 20)
        Me.tbPeriodSuffix.TabIndex = 11
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(3, 172)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(251, 27)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Список периодов:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'bCreateBulk
        '
        Me.bCreateBulk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bCreateBulk.Location = New System.Drawing.Point(601, 144)
        Me.bCreateBulk.Name = "bCreateBulk"
        Me.bCreateBulk.Size = New System.Drawing.Size(125, 25)
        Me.bCreateBulk.TabIndex = 14
        Me.bCreateBulk.Text = "Создать массив"
        Me.bCreateBulk.UseVisualStyleBackColor = True
        '
        'nudPeriodCount
        '
        Me.nudPeriodCount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudPeriodCount.Location = New System.Drawing.Point(260, 63)
        Me.nudPeriodCount.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPeriodCount.Name = "nudPeriodCount"
        Me.nudPeriodCount.Size = New System.Drawing.Size(155, 20)
        Me.nudPeriodCount.TabIndex = 16
        Me.nudPeriodCount.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'nudPeriodDuration
        '
        Me.nudPeriodDuration.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudPeriodDuration.Location = New System.Drawing.Point(260, 117)
        Me.nudPeriodDuration.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudPeriodDuration.Name = "nudPeriodDuration"
        Me.nudPeriodDuration.Size = New System.Drawing.Size(155, 20)
        Me.nudPeriodDuration.TabIndex = 17
        Me.nudPeriodDuration.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'nudFirstPeriodId
        '
        Me.nudFirstPeriodId.Dock = System.Windows.Forms.DockStyle.Fill
        Me.nudFirstPeriodId.Location = New System.Drawing.Point(601, 90)
        Me.nudFirstPeriodId.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudFirstPeriodId.Name = "nudFirstPeriodId"
        Me.nudFirstPeriodId.Size = New System.Drawing.Size(125, 20)
        Me.nudFirstPeriodId.TabIndex = 18
        Me.nudFirstPeriodId.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'dgvPeriod
        '
        Me.dgvPeriod.AllowUserToAddRows = False
        Me.dgvPeriod.AllowUserToDeleteRows = False
        Me.dgvPeriod.AllowUserToResizeRows = False
        Me.dgvPeriod.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvPeriod.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvPeriod.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvPeriod.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colId, Me.colLabelPeriod, Me.colDateStart, Me.colDateEnd, Me.colIsClosed, Me.colDel})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvPeriod, 4)
        Me.dgvPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvPeriod.Location = New System.Drawing.Point(3, 202)
        Me.dgvPeriod.MultiSelect = False
        Me.dgvPeriod.Name = "dgvPeriod"
        Me.dgvPeriod.RowHeadersVisible = False
        Me.dgvPeriod.Size = New System.Drawing.Size(723, 166)
        Me.dgvPeriod.TabIndex = 13
        '
        'colId
        '
        Me.colId.DataPropertyName = "Id"
        Me.colId.HeaderText = "Id"
        Me.colId.Name = "colId"
        '
        'colLabelPeriod
        '
        Me.colLabelPeriod.DataPropertyName = "LabelPeriod"
        Me.colLabelPeriod.FillWeight = 96.80365!
        Me.colLabelPeriod.HeaderText = "Метка периода"
        Me.colLabelPeriod.Name = "colLabelPeriod"
        '
        'colDateStart
        '
        Me.colDateStart.DataPropertyName = "DateStart"
        Me.colDateStart.FillWeight = 96.80365!
        Me.colDateStart.HeaderText = "Дата начала"
        Me.colDateStart.Name = "colDateStart"
        '
        'colDateEnd
        '
        Me.colDateEnd.DataPropertyName = "DateEnd"
        Me.colDateEnd.FillWeight = 96.80365!
        Me.colDateEnd.HeaderText = "Дата окончания"
        Me.colDateEnd.Name = "colDateEnd"
        '
        'colIsClosed
        '
        Me.colIsClosed.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colIsClosed.DataPropertyName = "IsClosed"
        Me.colIsClosed.HeaderText = "Закрыт"
        Me.colIsClosed.Name = "colIsClosed"
        Me.colIsClosed.Width = 51
        '
        'colDel
        '
        Me.colDel.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colDel.FillWeight = 20.0!
        Me.colDel.HeaderText = ""
        Me.colDel.Image = My.Resources.Images.DelField
        Me.colDel.MinimumWidth = 20
        Me.colDel.Name = "colDel"
        Me.colDel.ToolTipText = "Удалить"
        Me.colDel.Width = 20
        '
        'PeriodManagerControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "PeriodManagerControl"
        Me.Size = New System.Drawing.Size(743, 371)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.nudPeriodCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudPeriodDuration, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudFirstPeriodId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbPeriodPrefix As System.Windows.Forms.TextBox
    Friend WithEvents dtpPeriodStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents tbPeriodSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents bCreateBulk As System.Windows.Forms.Button
    Friend WithEvents nudPeriodCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudPeriodDuration As System.Windows.Forms.NumericUpDown
    Friend WithEvents nudFirstPeriodId As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents dgvPeriod As System.Windows.Forms.DataGridView
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colLabelPeriod As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDateStart As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDateEnd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colIsClosed As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colDel As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents tslCaption As System.Windows.Forms.ToolStripLabel

End Class
