<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FillDataControl
    Inherits System.Windows.Forms.UserControl

    'UserControl переопределяет метод Dispose для очистки списка компонентов.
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
        Me.dgv_ViewData = New System.Windows.Forms.DataGridView()
        Me.dv_ViewData = New System.Data.DataView()
        CType(Me.dgv_ViewData, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dv_ViewData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv_ViewData
        '
        Me.dgv_ViewData.AutoGenerateColumns = False
        Me.dgv_ViewData.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_ViewData.DataSource = Me.dv_ViewData
        Me.dgv_ViewData.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_ViewData.Location = New System.Drawing.Point(0, 0)
        Me.dgv_ViewData.Name = "dgv_ViewData"
        Me.dgv_ViewData.RowTemplate.Height = 24
        Me.dgv_ViewData.Size = New System.Drawing.Size(1000, 600)
        Me.dgv_ViewData.TabIndex = 0
        '
        'FillDataControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgv_ViewData)
        Me.Name = "FillDataControl"
        Me.Size = New System.Drawing.Size(1000, 600)
        CType(Me.dgv_ViewData, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dv_ViewData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgv_ViewData As System.Windows.Forms.DataGridView
    Friend WithEvents dv_ViewData As System.Data.DataView
End Class
