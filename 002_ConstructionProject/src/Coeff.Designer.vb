<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Coeff
    Inherits System.Windows.Forms.UserControl

    'Пользовательский элемент управления (UserControl) переопределяет метод Dispose для очистки списка компонентов.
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgv_Coeff = New System.Windows.Forms.DataGridView()
        Me.CoeffType = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CoeffApplyesTo = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CoeffOperator = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CoeffValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Positions = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoeffName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoeffJustification = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Order = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgv_Coeff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgv_Coeff
        '
        Me.dgv_Coeff.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Coeff.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CoeffType, Me.CoeffApplyesTo, Me.CoeffOperator, Me.CoeffValue, Me.Positions, Me.CoeffName, Me.CoeffJustification, Me.Order})
        Me.dgv_Coeff.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_Coeff.Location = New System.Drawing.Point(0, 0)
        Me.dgv_Coeff.Margin = New System.Windows.Forms.Padding(4)
        Me.dgv_Coeff.Name = "dgv_Coeff"
        Me.dgv_Coeff.Size = New System.Drawing.Size(643, 556)
        Me.dgv_Coeff.TabIndex = 0
        '
        'CoeffType
        '
        Me.CoeffType.DataPropertyName = "CoeffType"
        Me.CoeffType.HeaderText = "Тип поправки"
        Me.CoeffType.Items.AddRange(New Object() {"коэффициент учета инфляции (коэффициент пересчета сметных цен)", "коэффициент зимнего удорожания", "норматив накладных расходов", "норматив сметной прибыли", "коэффициент учета условий работ", "прочие коэффициенты"})
        Me.CoeffType.Name = "CoeffType"
        Me.CoeffType.Width = 300
        '
        'CoeffApplyesTo
        '
        Me.CoeffApplyesTo.DataPropertyName = "CoeffApplyesTo"
        Me.CoeffApplyesTo.HeaderText = "К чему относится поправка"
        Me.CoeffApplyesTo.Items.AddRange(New Object() {"заработная плата", "эксплуатация машин и механизмов", "стоимость материалов", "заработная плата механизаторов", "трудозатраты основных рабочих", "трудозатраты механизаторов", "прямые затраты"})
        Me.CoeffApplyesTo.Name = "CoeffApplyesTo"
        Me.CoeffApplyesTo.Width = 250
        '
        'CoeffOperator
        '
        Me.CoeffOperator.DataPropertyName = "CoeffOperator"
        Me.CoeffOperator.HeaderText = "Действие"
        Me.CoeffOperator.Items.AddRange(New Object() {"умножение", "деление", "сложение", "вычитание"})
        Me.CoeffOperator.Name = "CoeffOperator"
        Me.CoeffOperator.Width = 90
        '
        'CoeffValue
        '
        Me.CoeffValue.DataPropertyName = "Value"
        DataGridViewCellStyle1.Format = "N4"
        DataGridViewCellStyle1.NullValue = "1"
        Me.CoeffValue.DefaultCellStyle = DataGridViewCellStyle1
        Me.CoeffValue.HeaderText = "Значение"
        Me.CoeffValue.Name = "CoeffValue"
        Me.CoeffValue.Width = 80
        '
        'Positions
        '
        Me.Positions.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Positions.DataPropertyName = "Positions"
        Me.Positions.HeaderText = "Позиции"
        Me.Positions.MinimumWidth = 200
        Me.Positions.Name = "Positions"
        '
        'CoeffName
        '
        Me.CoeffName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CoeffName.DataPropertyName = "Name"
        Me.CoeffName.HeaderText = "Наименование"
        Me.CoeffName.MinimumWidth = 100
        Me.CoeffName.Name = "CoeffName"
        '
        'CoeffJustification
        '
        Me.CoeffJustification.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CoeffJustification.DataPropertyName = "Justification"
        Me.CoeffJustification.HeaderText = "Обоснование"
        Me.CoeffJustification.MinimumWidth = 100
        Me.CoeffJustification.Name = "CoeffJustification"
        '
        'Order
        '
        Me.Order.DataPropertyName = "Order"
        Me.Order.HeaderText = "Порядок"
        Me.Order.Name = "Order"
        '
        'Coeff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgv_Coeff)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Coeff"
        Me.Size = New System.Drawing.Size(643, 556)
        CType(Me.dgv_Coeff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgv_Coeff As DataGridView
    Friend WithEvents CoeffType As DataGridViewComboBoxColumn
    Friend WithEvents CoeffApplyesTo As DataGridViewComboBoxColumn
    Friend WithEvents CoeffOperator As DataGridViewComboBoxColumn
    Friend WithEvents CoeffValue As DataGridViewTextBoxColumn
    Friend WithEvents Positions As DataGridViewTextBoxColumn
    Friend WithEvents CoeffName As DataGridViewTextBoxColumn
    Friend WithEvents CoeffJustification As DataGridViewTextBoxColumn
    Friend WithEvents Order As DataGridViewTextBoxColumn
End Class
