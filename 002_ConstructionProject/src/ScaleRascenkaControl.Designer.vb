<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScaleRascenkaControl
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
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.colStart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSmetaPrice_OUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPlanCost_IN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv
        '
        Me.dgv.AllowUserToDeleteRows = False
        Me.dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colStart, Me.colSmetaPrice_OUT, Me.colPlanCost_IN})
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.Location = New System.Drawing.Point(0, 0)
        Me.dgv.Name = "dgv"
        Me.dgv.Size = New System.Drawing.Size(562, 315)
        Me.dgv.TabIndex = 0
        '
        'colStart
        '
        Me.colStart.DataPropertyName = "Start"
        Me.colStart.HeaderText = "Дата начала действия"
        Me.colStart.Name = "colStart"
        '
        'colSmetaPrice_OUT
        '
        Me.colSmetaPrice_OUT.DataPropertyName = "SmetaPrice_OUT"
        Me.colSmetaPrice_OUT.HeaderText = "Стоим.OUT по смете"
        Me.colSmetaPrice_OUT.Name = "colSmetaPrice_OUT"
        '
        'colPlanCost_IN
        '
        Me.colPlanCost_IN.DataPropertyName = "PlanCost_IN"
        Me.colPlanCost_IN.HeaderText = "Стоим.IN плановая"
        Me.colPlanCost_IN.Name = "colPlanCost_IN"
        '
        'ScaleRascenkaControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgv)
        Me.Name = "ScaleRascenkaControl"
        Me.Size = New System.Drawing.Size(562, 315)
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgv As DataGridView
    Friend WithEvents colStart As DataGridViewTextBoxColumn
    Friend WithEvents colSmetaPrice_OUT As DataGridViewTextBoxColumn
    Friend WithEvents colPlanCost_IN As DataGridViewTextBoxColumn
End Class
