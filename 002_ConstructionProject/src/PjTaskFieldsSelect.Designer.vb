<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PjTaskFieldsSelect
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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
        Me.dgvFields = New System.Windows.Forms.DataGridView()
        Me.FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dvFieldName = New System.Data.DataView()
        CType(Me.dgvFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvFieldName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvFields
        '
        Me.dgvFields.AllowUserToAddRows = False
        Me.dgvFields.AllowUserToDeleteRows = False
        Me.dgvFields.AllowUserToResizeColumns = False
        Me.dgvFields.AllowUserToResizeRows = False
        Me.dgvFields.AutoGenerateColumns = False
        Me.dgvFields.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvFields.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgvFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvFields.ColumnHeadersVisible = False
        Me.dgvFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FieldName, Me.DisplayName})
        Me.dgvFields.DataSource = Me.dvFieldName
        Me.dgvFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvFields.Location = New System.Drawing.Point(0, 0)
        Me.dgvFields.Name = "dgvFields"
        Me.dgvFields.ReadOnly = True
        Me.dgvFields.RowHeadersVisible = False
        Me.dgvFields.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvFields.Size = New System.Drawing.Size(173, 200)
        Me.dgvFields.TabIndex = 0
        '
        'FieldName
        '
        Me.FieldName.DataPropertyName = "Name"
        Me.FieldName.HeaderText = "FieldName"
        Me.FieldName.Name = "FieldName"
        Me.FieldName.ReadOnly = True
        Me.FieldName.Visible = False
        '
        'DisplayName
        '
        Me.DisplayName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DisplayName.DataPropertyName = "DisplayName"
        Me.DisplayName.HeaderText = "DisplayName"
        Me.DisplayName.Name = "DisplayName"
        Me.DisplayName.ReadOnly = True
        '
        'PjTaskFieldsSelect
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(173, 200)
        Me.Controls.Add(Me.dgvFields)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PjTaskFieldsSelect"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "PjTaskFieldsSelect"
        CType(Me.dgvFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvFieldName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgvFields As DataGridView
    Friend WithEvents dvFieldName As DataView
    Friend WithEvents FieldName As DataGridViewTextBoxColumn
    Friend WithEvents DisplayName As DataGridViewTextBoxColumn
End Class
