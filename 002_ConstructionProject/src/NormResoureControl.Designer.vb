<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NormResoureControl
    Inherits System.Windows.Forms.UserControl

    'UserControl переопределяет метод Dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.colCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSelectResKind = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.colType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTypeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMeasure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNorm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colResourceKind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton()
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.AllowUserToOrderColumns = True
        Me.dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colCode, Me.colName, Me.colSelectResKind, Me.colType, Me.colTypeName, Me.colMeasure, Me.colNorm, Me.colResourceKind})
        Me.dgv.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv.Location = New System.Drawing.Point(3, 53)
        Me.dgv.Name = "dgv"
        Me.dgv.Size = New System.Drawing.Size(599, 353)
        Me.dgv.TabIndex = 0
        '
        'colCode
        '
        Me.colCode.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colCode.DataPropertyName = "Code"
        Me.colCode.HeaderText = "Код"
        Me.colCode.MinimumWidth = 100
        Me.colCode.Name = "colCode"
        Me.colCode.ReadOnly = True
        '
        'colName
        '
        Me.colName.DataPropertyName = "Name"
        Me.colName.HeaderText = "Вид ресурса"
        Me.colName.Name = "colName"
        Me.colName.ReadOnly = True
        '
        'colSelectResKind
        '
        Me.colSelectResKind.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colSelectResKind.FillWeight = 20.0!
        Me.colSelectResKind.HeaderText = ""
        Me.colSelectResKind.MinimumWidth = 20
        Me.colSelectResKind.Name = "colSelectResKind"
        Me.colSelectResKind.Text = "..."
        Me.colSelectResKind.UseColumnTextForButtonValue = True
        Me.colSelectResKind.Width = 20
        '
        'colType
        '
        Me.colType.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colType.DataPropertyName = "Type"
        Me.colType.HeaderText = "ТипId"
        Me.colType.MinimumWidth = 70
        Me.colType.Name = "colType"
        Me.colType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.colType.Visible = False
        Me.colType.Width = 70
        '
        'colTypeName
        '
        Me.colTypeName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colTypeName.DataPropertyName = "TypeName"
        Me.colTypeName.FillWeight = 70.0!
        Me.colTypeName.HeaderText = "Тип"
        Me.colTypeName.MinimumWidth = 70
        Me.colTypeName.Name = "colTypeName"
        Me.colTypeName.ReadOnly = True
        Me.colTypeName.Width = 70
        '
        'colMeasure
        '
        Me.colMeasure.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colMeasure.DataPropertyName = "Measure"
        Me.colMeasure.HeaderText = "Ед.Изм."
        Me.colMeasure.MinimumWidth = 70
        Me.colMeasure.Name = "colMeasure"
        Me.colMeasure.ReadOnly = True
        Me.colMeasure.Width = 70
        '
        'colNorm
        '
        Me.colNorm.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colNorm.DataPropertyName = "Norm"
        Me.colNorm.HeaderText = "Норма"
        Me.colNorm.MinimumWidth = 70
        Me.colNorm.Name = "colNorm"
        Me.colNorm.Width = 70
        '
        'colResourceKind
        '
        Me.colResourceKind.DataPropertyName = "ResourceKind"
        Me.colResourceKind.HeaderText = "ResourceKind"
        Me.colResourceKind.Name = "colResourceKind"
        Me.colResourceKind.Visible = False
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgv, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(605, 409)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAdd, Me.tsbDelete})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ToolStrip1.Size = New System.Drawing.Size(605, 50)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbDelete
        '
        Me.tsbDelete.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDelete.Image = My.Resources.Resources.delete_16
        Me.tsbDelete.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.tsbDelete.Name = "tsbDelete"
        Me.tsbDelete.Size = New System.Drawing.Size(71, 47)
        Me.tsbDelete.Text = "Удалить"
        Me.tsbDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'tsbAdd
        '
        Me.tsbAdd.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAdd.Image = My.Resources.Resources.add_16
        Me.tsbAdd.ImageTransparentColor = System.Drawing.Color.Transparent
        Me.tsbAdd.Name = "tsbAdd"
        Me.tsbAdd.Size = New System.Drawing.Size(79, 47)
        Me.tsbAdd.Text = "Добавить"
        Me.tsbAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'NormResoureControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "NormResoureControl"
        Me.Size = New System.Drawing.Size(605, 409)
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgv As DataGridView
    Friend WithEvents colCode As DataGridViewTextBoxColumn
    Friend WithEvents colName As DataGridViewTextBoxColumn
    Friend WithEvents colSelectResKind As DataGridViewButtonColumn
    Friend WithEvents colType As DataGridViewTextBoxColumn
    Friend WithEvents colTypeName As DataGridViewTextBoxColumn
    Friend WithEvents colMeasure As DataGridViewTextBoxColumn
    Friend WithEvents colNorm As DataGridViewTextBoxColumn
    Friend WithEvents colResourceKind As DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbDelete As ToolStripButton
    Friend WithEvents tsbAdd As ToolStripButton
End Class
