<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
    Partial Class ExecutionStepsControl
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
    Me.dgv_Steps = New System.Windows.Forms.DataGridView()
    Me.colOk = New System.Windows.Forms.DataGridViewCheckBoxColumn()
    Me.colNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.colStatus = New System.Windows.Forms.DataGridViewLinkColumn()
    CType(Me.dgv_Steps, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'dgv_Steps
    '
    Me.dgv_Steps.AllowUserToAddRows = False
    Me.dgv_Steps.AllowUserToDeleteRows = False
    Me.dgv_Steps.BackgroundColor = System.Drawing.SystemColors.Window
    Me.dgv_Steps.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.dgv_Steps.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colOk, Me.colNo, Me.colName, Me.colStatus})
    Me.dgv_Steps.Dock = System.Windows.Forms.DockStyle.Fill
    Me.dgv_Steps.Location = New System.Drawing.Point(0, 0)
    Me.dgv_Steps.Name = "dgv_Steps"
    Me.dgv_Steps.ReadOnly = True
    Me.dgv_Steps.RowHeadersVisible = False
    Me.dgv_Steps.RowTemplate.Height = 24
    Me.dgv_Steps.Size = New System.Drawing.Size(377, 332)
    Me.dgv_Steps.TabIndex = 2
    '
    'colOk
    '
    Me.colOk.DataPropertyName = "Ok"
    Me.colOk.HeaderText = ""
    Me.colOk.Name = "colOk"
    Me.colOk.ReadOnly = True
    Me.colOk.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
    Me.colOk.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
    Me.colOk.Width = 35
    '
    'colNo
    '
    Me.colNo.DataPropertyName = "No"
    Me.colNo.HeaderText = "Шаг"
    Me.colNo.Name = "colNo"
    Me.colNo.ReadOnly = True
    Me.colNo.Width = 70
    '
    'colName
    '
    Me.colName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
    Me.colName.DataPropertyName = "Name"
    Me.colName.HeaderText = "Описание"
    Me.colName.Name = "colName"
    Me.colName.ReadOnly = True
    '
    'colStatus
    '
    Me.colStatus.DataPropertyName = "Status"
    Me.colStatus.HeaderText = "Статус"
    Me.colStatus.Name = "colStatus"
    Me.colStatus.ReadOnly = True
    Me.colStatus.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
    Me.colStatus.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
    '
    'ExecutionStepsControl
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.dgv_Steps)
    Me.Name = "ExecutionStepsControl"
    Me.Size = New System.Drawing.Size(377, 332)
    CType(Me.dgv_Steps, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents dgv_Steps As System.Windows.Forms.DataGridView
  Friend WithEvents colOk As System.Windows.Forms.DataGridViewCheckBoxColumn
  Friend WithEvents colNo As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents colName As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents colStatus As System.Windows.Forms.DataGridViewLinkColumn
End Class
