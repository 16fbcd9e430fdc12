<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SelectReferenceScheme
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.bOk = New System.Windows.Forms.Button()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.lHeader = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgvScheme, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.bOk, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lHeader, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(428, 203)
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
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvScheme, 3)
        Me.dgvScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvScheme.Location = New System.Drawing.Point(3, 30)
        Me.dgvScheme.MultiSelect = False
        Me.dgvScheme.Name = "dgvScheme"
        Me.dgvScheme.ReadOnly = True
        Me.dgvScheme.RowHeadersVisible = False
        Me.dgvScheme.Size = New System.Drawing.Size(422, 143)
        Me.dgvScheme.TabIndex = 3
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
        'bOk
        '
        Me.bOk.Location = New System.Drawing.Point(269, 179)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(75, 21)
        Me.bOk.TabIndex = 0
        Me.bOk.Text = "ОК"
        Me.bOk.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Location = New System.Drawing.Point(350, 179)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 21)
        Me.bCancel.TabIndex = 1
        Me.bCancel.Text = "Отмена"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'lHeader
        '
        Me.lHeader.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.lHeader, 3)
        Me.lHeader.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lHeader.Location = New System.Drawing.Point(3, 0)
        Me.lHeader.Name = "lHeader"
        Me.lHeader.Size = New System.Drawing.Size(422, 27)
        Me.lHeader.TabIndex = 2
        Me.lHeader.Text = "Выбор справочного представления для поля '{0}':"
        Me.lHeader.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'SelectReferenceScheme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(428, 203)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SelectReferenceScheme"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Выбор справочного представления"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvScheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents lHeader As System.Windows.Forms.Label
    Friend WithEvents dgvScheme As System.Windows.Forms.DataGridView
    Friend WithEvents colId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colCompositeClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSchemeClass As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colMasterImage As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colSchemeName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColTableId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColBookId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColSheetId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColStartCell As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
