<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreatedLinks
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgv_Links = New System.Windows.Forms.DataGridView()
        Me.GroupOut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskNoOut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskNameOut = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupIn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskNoIn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskNameIn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgv_Links, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 439)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(743, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(337, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(585, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        Me.Cancel_Button.Visible = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.dgv_Links, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(749, 471)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'dgv_Links
        '
        Me.dgv_Links.AllowUserToAddRows = False
        Me.dgv_Links.AllowUserToDeleteRows = False
        Me.dgv_Links.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Links.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GroupOut, Me.TaskNoOut, Me.TaskNameOut, Me.GroupIn, Me.TaskNoIn, Me.TaskNameIn, Me.Status})
        Me.dgv_Links.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_Links.Location = New System.Drawing.Point(3, 3)
        Me.dgv_Links.Name = "dgv_Links"
        Me.dgv_Links.ReadOnly = True
        Me.dgv_Links.Size = New System.Drawing.Size(743, 430)
        Me.dgv_Links.TabIndex = 1
        '
        'GroupOut
        '
        Me.GroupOut.DataPropertyName = "GroupOut"
        Me.GroupOut.HeaderText = "Группа Исх."
        Me.GroupOut.Name = "GroupOut"
        Me.GroupOut.ReadOnly = True
        '
        'TaskNoOut
        '
        Me.TaskNoOut.DataPropertyName = "TaskNoOut"
        Me.TaskNoOut.HeaderText = "Номер Исх."
        Me.TaskNoOut.Name = "TaskNoOut"
        Me.TaskNoOut.ReadOnly = True
        Me.TaskNoOut.Width = 50
        '
        'TaskNameOut
        '
        Me.TaskNameOut.DataPropertyName = "TaskNameOut"
        Me.TaskNameOut.HeaderText = "Задача Исх."
        Me.TaskNameOut.Name = "TaskNameOut"
        Me.TaskNameOut.ReadOnly = True
        Me.TaskNameOut.Width = 120
        '
        'GroupIn
        '
        Me.GroupIn.DataPropertyName = "GroupIn"
        Me.GroupIn.HeaderText = "Группа Вх."
        Me.GroupIn.Name = "GroupIn"
        Me.GroupIn.ReadOnly = True
        '
        'TaskNoIn
        '
        Me.TaskNoIn.DataPropertyName = "TaskNoIn"
        Me.TaskNoIn.HeaderText = "Номер Вх."
        Me.TaskNoIn.Name = "TaskNoIn"
        Me.TaskNoIn.ReadOnly = True
        Me.TaskNoIn.Width = 50
        '
        'TaskNameIn
        '
        Me.TaskNameIn.DataPropertyName = "TaskNameIn"
        Me.TaskNameIn.HeaderText = "Задача Вх."
        Me.TaskNameIn.Name = "TaskNameIn"
        Me.TaskNameIn.ReadOnly = True
        Me.TaskNameIn.Width = 120
        '
        'Status
        '
        Me.Status.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Status.DataPropertyName = "Status"
        Me.Status.HeaderText = "Статус"
        Me.Status.Name = "Status"
        Me.Status.ReadOnly = True
        '
        'CreatedLinks
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(749, 471)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.MinimizeBox = False
        Me.Name = "CreatedLinks"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Связи"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.dgv_Links, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents dgv_Links As DataGridView
    Friend WithEvents GroupOut As DataGridViewTextBoxColumn
    Friend WithEvents TaskNoOut As DataGridViewTextBoxColumn
    Friend WithEvents TaskNameOut As DataGridViewTextBoxColumn
    Friend WithEvents GroupIn As DataGridViewTextBoxColumn
    Friend WithEvents TaskNoIn As DataGridViewTextBoxColumn
    Friend WithEvents TaskNameIn As DataGridViewTextBoxColumn
    Friend WithEvents Status As DataGridViewTextBoxColumn
End Class
