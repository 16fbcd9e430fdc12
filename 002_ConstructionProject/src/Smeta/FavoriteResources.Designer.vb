Imports System.ComponentModel

Namespace Smeta
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FavoriteResources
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FavoriteResources))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.favPctLabel = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.favCostLabel = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.allSumCostLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FavoriteResourcesGridView = New System.Windows.Forms.DataGridView()
        Me.IsFavoriteResourceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PctOfSmetaCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResourcesView = New System.Data.DataView()
        Me.ResourcesTable = New System.Data.DataTable()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.DataColumn2 = New System.Data.DataColumn()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn5 = New System.Data.DataColumn()
        Me.DataColumn6 = New System.Data.DataColumn()
        Me.DataColumn7 = New System.Data.DataColumn()
        Me.DataColumn8 = New System.Data.DataColumn()
        Me.DataColumn9 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.PctOfSmetaCostDataColumn = New System.Data.DataColumn()
        Me.FilterBuilder1 = New ixlemex.FilterBuilder()
        Me.FilterBuilder1_AndOr = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FilterBuilder1_FieldName = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FilterBuilder1_Compare = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FilterBuilder1_Value = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ApplyFilterControlPanel1 = New ixlemex.ApplyFilterControlPanel()
        Me.FilterControlPanel1 = New ixlemex.FilterControlPanel()
        Me.ResourcesDataSet = New System.Data.DataSet()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.FavoriteResourcesGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResourcesView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResourcesTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterBuilder1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResourcesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.favPctLabel)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label2)
        Me.FlowLayoutPanel1.Controls.Add(Me.favCostLabel)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label3)
        Me.FlowLayoutPanel1.Controls.Add(Me.allSumCostLabel)
        Me.FlowLayoutPanel1.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.FlowLayoutPanel1, "FlowLayoutPanel1")
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'favPctLabel
        '
        resources.ApplyResources(Me.favPctLabel, "favPctLabel")
        Me.favPctLabel.Name = "favPctLabel"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'favCostLabel
        '
        resources.ApplyResources(Me.favCostLabel, "favCostLabel")
        Me.favCostLabel.Name = "favCostLabel"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'allSumCostLabel
        '
        resources.ApplyResources(Me.allSumCostLabel, "allSumCostLabel")
        Me.allSumCostLabel.Name = "allSumCostLabel"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.FavoriteResourcesGridView, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.FilterBuilder1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ApplyFilterControlPanel1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.FilterControlPanel1, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'FavoriteResourcesGridView
        '
        Me.FavoriteResourcesGridView.AllowUserToAddRows = False
        Me.FavoriteResourcesGridView.AllowUserToDeleteRows = False
        Me.FavoriteResourcesGridView.AutoGenerateColumns = False
        Me.FavoriteResourcesGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.FavoriteResourcesGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FavoriteResourcesGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IsFavoriteResourceDataGridViewTextBoxColumn, Me.CodeDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.SumCost, Me.PctOfSmetaCost, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.FavoriteResourcesGridView.DataSource = Me.ResourcesView
        resources.ApplyResources(Me.FavoriteResourcesGridView, "FavoriteResourcesGridView")
        Me.FavoriteResourcesGridView.Name = "FavoriteResourcesGridView"
        Me.FavoriteResourcesGridView.RowHeadersVisible = False
        '
        'IsFavoriteResourceDataGridViewTextBoxColumn
        '
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.DataPropertyName = "isFavoriteResource"
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.FalseValue = "Нет"
        resources.ApplyResources(Me.IsFavoriteResourceDataGridViewTextBoxColumn, "IsFavoriteResourceDataGridViewTextBoxColumn")
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.Name = "IsFavoriteResourceDataGridViewTextBoxColumn"
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.TrueValue = "Да"
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        resources.ApplyResources(Me.CodeDataGridViewTextBoxColumn, "CodeDataGridViewTextBoxColumn")
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Measure"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Name"
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'SumCost
        '
        Me.SumCost.DataPropertyName = "SumCost"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.SumCost.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.SumCost, "SumCost")
        Me.SumCost.Name = "SumCost"
        '
        'PctOfSmetaCost
        '
        Me.PctOfSmetaCost.DataPropertyName = "PctOfSmetaCost"
        DataGridViewCellStyle3.Format = "0.00%"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.PctOfSmetaCost.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.PctOfSmetaCost, "PctOfSmetaCost")
        Me.PctOfSmetaCost.Name = "PctOfSmetaCost"
        Me.PctOfSmetaCost.ReadOnly = True
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Type"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Norm"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Price_Norm"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.DataGridViewTextBoxColumn5.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Price_Fact"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.DataGridViewTextBoxColumn6.DefaultCellStyle = DataGridViewCellStyle5
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Price_regional"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.DataGridViewTextBoxColumn7.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'ResourcesView
        '
        Me.ResourcesView.Sort = "SumCost DESC"
        Me.ResourcesView.Table = Me.ResourcesTable
        '
        'ResourcesTable
        '
        Me.ResourcesTable.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.PctOfSmetaCostDataColumn})
        Me.ResourcesTable.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"Code"}, True)})
        Me.ResourcesTable.PrimaryKey = New System.Data.DataColumn() {Me.DataColumn2}
        Me.ResourcesTable.TableName = "ResourcesTable"
        '
        'DataColumn1
        '
        Me.DataColumn1.Caption = "Избранный"
        Me.DataColumn1.ColumnName = "isFavoriteResource"
        Me.DataColumn1.DefaultValue = "Нет"
        '
        'DataColumn2
        '
        Me.DataColumn2.AllowDBNull = False
        Me.DataColumn2.Caption = "Код ресурса"
        Me.DataColumn2.ColumnName = "Code"
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "Ед. изм."
        Me.DataColumn3.ColumnName = "Measure"
        '
        'DataColumn4
        '
        Me.DataColumn4.AllowDBNull = False
        Me.DataColumn4.Caption = "Наименование"
        Me.DataColumn4.ColumnName = "Name"
        '
        'DataColumn5
        '
        Me.DataColumn5.Caption = "Тип ресурса"
        Me.DataColumn5.ColumnName = "Type"
        '
        'DataColumn6
        '
        Me.DataColumn6.Caption = "Норма расхода"
        Me.DataColumn6.ColumnName = "Norm"
        Me.DataColumn6.DataType = GetType(Double)
        '
        'DataColumn7
        '
        Me.DataColumn7.Caption = "Цена нормативная"
        Me.DataColumn7.ColumnName = "Price_Norm"
        Me.DataColumn7.DataType = GetType(Double)
        '
        'DataColumn8
        '
        Me.DataColumn8.Caption = "Цена фактическая"
        Me.DataColumn8.ColumnName = "Price_Fact"
        Me.DataColumn8.DataType = GetType(Double)
        '
        'DataColumn9
        '
        Me.DataColumn9.Caption = "Цена местная"
        Me.DataColumn9.ColumnName = "Price_regional"
        Me.DataColumn9.DataType = GetType(Double)
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "Стоимость по смете"
        Me.DataColumn10.ColumnName = "SumCost"
        Me.DataColumn10.DataType = GetType(Double)
        Me.DataColumn10.DefaultValue = CType(0R, Double)
        '
        'PctOfSmetaCostDataColumn
        '
        Me.PctOfSmetaCostDataColumn.Caption = "% от стоимости"
        Me.PctOfSmetaCostDataColumn.ColumnName = "PctOfSmetaCost"
        Me.PctOfSmetaCostDataColumn.DataType = GetType(Double)
        Me.PctOfSmetaCostDataColumn.DefaultValue = CType(0R, Double)
        '
        'FilterBuilder1
        '
        Me.FilterBuilder1.ApplyFilterButton = Nothing
        Me.FilterBuilder1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.FilterBuilder1.ClearFilterButton = Nothing
        Me.FilterBuilder1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FilterBuilder1_AndOr, Me.FilterBuilder1_FieldName, Me.FilterBuilder1_Compare, Me.FilterBuilder1_Value})
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FilterBuilder1.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.FilterBuilder1, "FilterBuilder1")
        Me.FilterBuilder1.EnableHeadersVisualStyles = False
        Me.FilterBuilder1.FilterBuilder_AndOr = "FilterBuilder1_AndOr"
        Me.FilterBuilder1.FilterBuilder_Compare = "FilterBuilder1_Compare"
        Me.FilterBuilder1.FilterBuilder_FieldName = "FilterBuilder1_FieldName"
        Me.FilterBuilder1.FilterBuilder_Value = "FilterBuilder1_Value"
        Me.FilterBuilder1.MultiSelect = False
        Me.FilterBuilder1.Name = "FilterBuilder1"
        Me.FilterBuilder1.RowHeadersVisible = False
        Me.FilterBuilder1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.FilterBuilder1.View = Me.ResourcesView
        '
        'FilterBuilder1_AndOr
        '
        Me.FilterBuilder1_AndOr.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.FilterBuilder1_AndOr.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.FilterBuilder1_AndOr, "FilterBuilder1_AndOr")
        Me.FilterBuilder1_AndOr.Name = "FilterBuilder1_AndOr"
        '
        'FilterBuilder1_FieldName
        '
        Me.FilterBuilder1_FieldName.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.FilterBuilder1_FieldName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.FilterBuilder1_FieldName, "FilterBuilder1_FieldName")
        Me.FilterBuilder1_FieldName.Name = "FilterBuilder1_FieldName"
        '
        'FilterBuilder1_Compare
        '
        Me.FilterBuilder1_Compare.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.FilterBuilder1_Compare.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.FilterBuilder1_Compare, "FilterBuilder1_Compare")
        Me.FilterBuilder1_Compare.Name = "FilterBuilder1_Compare"
        '
        'FilterBuilder1_Value
        '
        Me.FilterBuilder1_Value.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        resources.ApplyResources(Me.FilterBuilder1_Value, "FilterBuilder1_Value")
        Me.FilterBuilder1_Value.Name = "FilterBuilder1_Value"
        '
        'ApplyFilterControlPanel1
        '
        Me.ApplyFilterControlPanel1.Filter = Me.FilterBuilder1
        resources.ApplyResources(Me.ApplyFilterControlPanel1, "ApplyFilterControlPanel1")
        Me.ApplyFilterControlPanel1.Name = "ApplyFilterControlPanel1"
        '
        'FilterControlPanel1
        '
        Me.FilterControlPanel1.ControlledFilter = Me.FilterBuilder1
        resources.ApplyResources(Me.FilterControlPanel1, "FilterControlPanel1")
        Me.FilterControlPanel1.Name = "FilterControlPanel1"
        '
        'ResourcesDataSet
        '
        Me.ResourcesDataSet.DataSetName = "ResourcesDataSet"
        Me.ResourcesDataSet.Tables.AddRange(New System.Data.DataTable() {Me.ResourcesTable})
        '
        'FavoriteResources
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.MinimizeBox = False
        Me.Name = "FavoriteResources"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.FavoriteResourcesGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResourcesView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResourcesTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterBuilder1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResourcesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FavoriteResourcesGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ResourcesDataSet As System.Data.DataSet
    Friend WithEvents ResourcesTable As DataTable
    Friend WithEvents DataColumn1 As DataColumn
    Friend WithEvents DataColumn2 As DataColumn
    Friend WithEvents DataColumn3 As DataColumn
    Friend WithEvents DataColumn4 As DataColumn
    Friend WithEvents DataColumn5 As DataColumn
    Friend WithEvents DataColumn6 As DataColumn
    Friend WithEvents DataColumn7 As DataColumn
    Friend WithEvents DataColumn8 As DataColumn
    Friend WithEvents MeasureDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NormDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PriceNormDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PriceFactDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PriceregionalDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ResourcesView As DataView
    Friend WithEvents FilterBuilder1 As ixlemex.FilterBuilder
    Friend WithEvents FilterBuilder1_AndOr As DataGridViewComboBoxColumn
    Friend WithEvents FilterBuilder1_FieldName As DataGridViewComboBoxColumn
    Friend WithEvents FilterBuilder1_Compare As DataGridViewComboBoxColumn
    Friend WithEvents FilterBuilder1_Value As DataGridViewTextBoxColumn
    Friend WithEvents ApplyFilterControlPanel1 As ixlemex.ApplyFilterControlPanel
    Friend WithEvents FilterControlPanel1 As ixlemex.FilterControlPanel
    Friend WithEvents DataColumn9 As DataColumn
    Friend WithEvents DataColumn10 As DataColumn
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents favPctLabel As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents favCostLabel As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents allSumCostLabel As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents PctOfSmetaCostDataColumn As DataColumn
    Friend WithEvents IsFavoriteResourceDataGridViewTextBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents SumCost As DataGridViewTextBoxColumn
    Friend WithEvents PctOfSmetaCost As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
End Class
End Namespace
