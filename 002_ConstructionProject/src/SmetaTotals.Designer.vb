<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SmetaTotals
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.dgv_Totals = New System.Windows.Forms.DataGridView()
        Me.TotalsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTotals = New ConstructionProject.dsTotals()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.rtb_Comments = New System.Windows.Forms.RichTextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.dgv_Items = New System.Windows.Forms.DataGridView()
        Me.OrderDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dgv_Coeffs = New System.Windows.Forms.DataGridView()
        Me.CoeffDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrderDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CoeffsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Order = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkedPositionsCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StornedLinkedPositionsCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddedLinkedPositionsCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MaterialCostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MachineryCostDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SalaryDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OverheadsDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProfitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.dgv_Totals, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TotalsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTotals, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.dgv_Items, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgv_Coeffs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CoeffsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1122, 681)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(516, 650)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(89, 27)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1116, 640)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dgv_Totals)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1108, 611)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Концевик"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dgv_Totals
        '
        Me.dgv_Totals.AllowUserToAddRows = False
        Me.dgv_Totals.AllowUserToDeleteRows = False
        Me.dgv_Totals.AllowUserToOrderColumns = True
        Me.dgv_Totals.AutoGenerateColumns = False
        Me.dgv_Totals.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgv_Totals.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Totals.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Order, Me.NameDataGridViewTextBoxColumn1, Me.CostDataGridViewTextBoxColumn, Me.LinkedPositionsCost, Me.StornedLinkedPositionsCost, Me.AddedLinkedPositionsCost, Me.MaterialCostDataGridViewTextBoxColumn, Me.MachineryCostDataGridViewTextBoxColumn, Me.SalaryDataGridViewTextBoxColumn, Me.OverheadsDataGridViewTextBoxColumn, Me.ProfitDataGridViewTextBoxColumn})
        Me.dgv_Totals.DataSource = Me.TotalsBindingSource
        Me.dgv_Totals.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_Totals.Location = New System.Drawing.Point(3, 3)
        Me.dgv_Totals.Name = "dgv_Totals"
        Me.dgv_Totals.ReadOnly = True
        Me.dgv_Totals.RowHeadersWidth = 25
        Me.dgv_Totals.RowTemplate.Height = 24
        Me.dgv_Totals.Size = New System.Drawing.Size(1102, 605)
        Me.dgv_Totals.TabIndex = 0
        '
        'TotalsBindingSource
        '
        Me.TotalsBindingSource.DataMember = "Totals"
        Me.TotalsBindingSource.DataSource = Me.DsTotals
        '
        'DsTotals
        '
        Me.DsTotals.DataSetName = "dsTotals"
        Me.DsTotals.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.rtb_Comments)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1108, 611)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Комментарии"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'rtb_Comments
        '
        Me.rtb_Comments.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtb_Comments.Location = New System.Drawing.Point(3, 3)
        Me.rtb_Comments.Name = "rtb_Comments"
        Me.rtb_Comments.ReadOnly = True
        Me.rtb_Comments.Size = New System.Drawing.Size(1102, 605)
        Me.rtb_Comments.TabIndex = 0
        Me.rtb_Comments.Text = ""
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.SplitContainer1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1108, 611)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Порядок применения коэффициентов"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.dgv_Items)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.dgv_Coeffs)
        Me.SplitContainer1.Size = New System.Drawing.Size(1102, 605)
        Me.SplitContainer1.SplitterDistance = 609
        Me.SplitContainer1.TabIndex = 0
        '
        'dgv_Items
        '
        Me.dgv_Items.AutoGenerateColumns = False
        Me.dgv_Items.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Items.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OrderDataGridViewTextBoxColumn, Me.NameDataGridViewTextBoxColumn})
        Me.dgv_Items.DataSource = Me.ItemsBindingSource
        Me.dgv_Items.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_Items.Location = New System.Drawing.Point(0, 0)
        Me.dgv_Items.Name = "dgv_Items"
        Me.dgv_Items.RowTemplate.Height = 24
        Me.dgv_Items.Size = New System.Drawing.Size(609, 605)
        Me.dgv_Items.TabIndex = 0
        '
        'OrderDataGridViewTextBoxColumn
        '
        Me.OrderDataGridViewTextBoxColumn.DataPropertyName = "Order"
        Me.OrderDataGridViewTextBoxColumn.HeaderText = "Порядок"
        Me.OrderDataGridViewTextBoxColumn.Name = "OrderDataGridViewTextBoxColumn"
        Me.OrderDataGridViewTextBoxColumn.Width = 70
        '
        'NameDataGridViewTextBoxColumn
        '
        Me.NameDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameDataGridViewTextBoxColumn.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn.HeaderText = "Статья итогов"
        Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
        '
        'ItemsBindingSource
        '
        Me.ItemsBindingSource.DataMember = "Items"
        Me.ItemsBindingSource.DataSource = Me.DsTotals
        '
        'dgv_Coeffs
        '
        Me.dgv_Coeffs.AllowUserToAddRows = False
        Me.dgv_Coeffs.AllowUserToDeleteRows = False
        Me.dgv_Coeffs.AutoGenerateColumns = False
        Me.dgv_Coeffs.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_Coeffs.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CoeffDataGridViewTextBoxColumn, Me.OrderDataGridViewTextBoxColumn1})
        Me.dgv_Coeffs.DataSource = Me.CoeffsBindingSource
        Me.dgv_Coeffs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_Coeffs.Location = New System.Drawing.Point(0, 0)
        Me.dgv_Coeffs.Name = "dgv_Coeffs"
        Me.dgv_Coeffs.RowTemplate.Height = 24
        Me.dgv_Coeffs.Size = New System.Drawing.Size(489, 605)
        Me.dgv_Coeffs.TabIndex = 0
        '
        'CoeffDataGridViewTextBoxColumn
        '
        Me.CoeffDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CoeffDataGridViewTextBoxColumn.DataPropertyName = "Coeff"
        Me.CoeffDataGridViewTextBoxColumn.HeaderText = "Коэффициент / ЛЗ"
        Me.CoeffDataGridViewTextBoxColumn.Name = "CoeffDataGridViewTextBoxColumn"
        Me.CoeffDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OrderDataGridViewTextBoxColumn1
        '
        Me.OrderDataGridViewTextBoxColumn1.DataPropertyName = "Order"
        Me.OrderDataGridViewTextBoxColumn1.HeaderText = "Порядок"
        Me.OrderDataGridViewTextBoxColumn1.Name = "OrderDataGridViewTextBoxColumn1"
        Me.OrderDataGridViewTextBoxColumn1.Width = 70
        '
        'CoeffsBindingSource
        '
        Me.CoeffsBindingSource.DataMember = "Coeffs"
        Me.CoeffsBindingSource.DataSource = Me.DsTotals
        '
        'Order
        '
        Me.Order.DataPropertyName = "Order"
        Me.Order.HeaderText = "№"
        Me.Order.Name = "Order"
        Me.Order.ReadOnly = True
        Me.Order.Width = 50
        '
        'NameDataGridViewTextBoxColumn1
        '
        Me.NameDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.NameDataGridViewTextBoxColumn1.DataPropertyName = "Name"
        Me.NameDataGridViewTextBoxColumn1.FillWeight = 25.0!
        Me.NameDataGridViewTextBoxColumn1.HeaderText = "Итог"
        Me.NameDataGridViewTextBoxColumn1.Name = "NameDataGridViewTextBoxColumn1"
        Me.NameDataGridViewTextBoxColumn1.ReadOnly = True
        '
        'CostDataGridViewTextBoxColumn
        '
        Me.CostDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.CostDataGridViewTextBoxColumn.DataPropertyName = "Cost"
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.CostDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.CostDataGridViewTextBoxColumn.FillWeight = 15.0!
        Me.CostDataGridViewTextBoxColumn.HeaderText = "ИТОГО"
        Me.CostDataGridViewTextBoxColumn.Name = "CostDataGridViewTextBoxColumn"
        Me.CostDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LinkedPositionsCost
        '
        Me.LinkedPositionsCost.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LinkedPositionsCost.DataPropertyName = "LinkedPositionsCost"
        DataGridViewCellStyle2.Format = "C2"
        Me.LinkedPositionsCost.DefaultCellStyle = DataGridViewCellStyle2
        Me.LinkedPositionsCost.FillWeight = 12.0!
        Me.LinkedPositionsCost.HeaderText = "Позиции без трудозатрат"
        Me.LinkedPositionsCost.Name = "LinkedPositionsCost"
        Me.LinkedPositionsCost.ReadOnly = True
        Me.LinkedPositionsCost.Visible = False
        '
        'StornedLinkedPositionsCost
        '
        Me.StornedLinkedPositionsCost.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.StornedLinkedPositionsCost.DataPropertyName = "StornedLinkedPositionsCost"
        DataGridViewCellStyle3.Format = "C2"
        Me.StornedLinkedPositionsCost.DefaultCellStyle = DataGridViewCellStyle3
        Me.StornedLinkedPositionsCost.FillWeight = 15.0!
        Me.StornedLinkedPositionsCost.HeaderText = "Сторнировано"
        Me.StornedLinkedPositionsCost.Name = "StornedLinkedPositionsCost"
        Me.StornedLinkedPositionsCost.ReadOnly = True
        '
        'AddedLinkedPositionsCost
        '
        Me.AddedLinkedPositionsCost.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.AddedLinkedPositionsCost.DataPropertyName = "AddedLinkedPositionsCost"
        DataGridViewCellStyle4.Format = "C2"
        Me.AddedLinkedPositionsCost.DefaultCellStyle = DataGridViewCellStyle4
        Me.AddedLinkedPositionsCost.FillWeight = 15.0!
        Me.AddedLinkedPositionsCost.HeaderText = "Добавлено"
        Me.AddedLinkedPositionsCost.Name = "AddedLinkedPositionsCost"
        Me.AddedLinkedPositionsCost.ReadOnly = True
        '
        'MaterialCostDataGridViewTextBoxColumn
        '
        Me.MaterialCostDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MaterialCostDataGridViewTextBoxColumn.DataPropertyName = "MaterialCost"
        DataGridViewCellStyle5.Format = "C2"
        Me.MaterialCostDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.MaterialCostDataGridViewTextBoxColumn.FillWeight = 12.0!
        Me.MaterialCostDataGridViewTextBoxColumn.HeaderText = "Материалы"
        Me.MaterialCostDataGridViewTextBoxColumn.Name = "MaterialCostDataGridViewTextBoxColumn"
        Me.MaterialCostDataGridViewTextBoxColumn.ReadOnly = True
        '
        'MachineryCostDataGridViewTextBoxColumn
        '
        Me.MachineryCostDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.MachineryCostDataGridViewTextBoxColumn.DataPropertyName = "MachineryCost"
        DataGridViewCellStyle6.Format = "C2"
        Me.MachineryCostDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.MachineryCostDataGridViewTextBoxColumn.FillWeight = 12.0!
        Me.MachineryCostDataGridViewTextBoxColumn.HeaderText = "Маш. и мех."
        Me.MachineryCostDataGridViewTextBoxColumn.Name = "MachineryCostDataGridViewTextBoxColumn"
        Me.MachineryCostDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SalaryDataGridViewTextBoxColumn
        '
        Me.SalaryDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SalaryDataGridViewTextBoxColumn.DataPropertyName = "Salary"
        DataGridViewCellStyle7.Format = "C2"
        Me.SalaryDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.SalaryDataGridViewTextBoxColumn.FillWeight = 12.0!
        Me.SalaryDataGridViewTextBoxColumn.HeaderText = "ФОТ"
        Me.SalaryDataGridViewTextBoxColumn.Name = "SalaryDataGridViewTextBoxColumn"
        Me.SalaryDataGridViewTextBoxColumn.ReadOnly = True
        '
        'OverheadsDataGridViewTextBoxColumn
        '
        Me.OverheadsDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.OverheadsDataGridViewTextBoxColumn.DataPropertyName = "Overheads"
        DataGridViewCellStyle8.Format = "C2"
        Me.OverheadsDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle8
        Me.OverheadsDataGridViewTextBoxColumn.FillWeight = 12.0!
        Me.OverheadsDataGridViewTextBoxColumn.HeaderText = "НР"
        Me.OverheadsDataGridViewTextBoxColumn.Name = "OverheadsDataGridViewTextBoxColumn"
        Me.OverheadsDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ProfitDataGridViewTextBoxColumn
        '
        Me.ProfitDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ProfitDataGridViewTextBoxColumn.DataPropertyName = "Profit"
        DataGridViewCellStyle9.Format = "C2"
        Me.ProfitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle9
        Me.ProfitDataGridViewTextBoxColumn.FillWeight = 12.0!
        Me.ProfitDataGridViewTextBoxColumn.HeaderText = "СП"
        Me.ProfitDataGridViewTextBoxColumn.Name = "ProfitDataGridViewTextBoxColumn"
        Me.ProfitDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SmetaTotals
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1122, 681)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "SmetaTotals"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Концевик сметы"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.dgv_Totals, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TotalsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTotals, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.dgv_Items, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ItemsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgv_Coeffs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CoeffsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        ' The sorts are set once the binding sources have their lists: Mono finds no "Order" column
        ' before EndInit.
        Me.TotalsBindingSource.Sort = "Order"
        Me.ItemsBindingSource.Sort = "Order"
        Me.CoeffsBindingSource.Sort = "Order"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents dgv_Totals As DataGridView
    Friend WithEvents rtb_Comments As RichTextBox
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents dgv_Items As DataGridView
    Friend WithEvents dgv_Coeffs As DataGridView
    Friend WithEvents ItemsBindingSource As BindingSource
    Friend WithEvents DsTotals As dsTotals
    Friend WithEvents OrderDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CoeffsBindingSource As BindingSource
    Friend WithEvents CoeffDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OrderDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents TotalsBindingSource As BindingSource
    Friend WithEvents Order As DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents CostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LinkedPositionsCost As DataGridViewTextBoxColumn
    Friend WithEvents StornedLinkedPositionsCost As DataGridViewTextBoxColumn
    Friend WithEvents AddedLinkedPositionsCost As DataGridViewTextBoxColumn
    Friend WithEvents MaterialCostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MachineryCostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SalaryDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OverheadsDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ProfitDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
