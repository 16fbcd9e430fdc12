Namespace Smeta
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadFavoriteResources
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoadFavoriteResources))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SumCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PctOfSmetaCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewMeasure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MeasureCoeff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Status = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.FilterBuilder1 = New ixlemex.FilterBuilder()
        Me.FilterBuilder1_AndOr = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FilterBuilder1_FieldName = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FilterBuilder1_Compare = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FilterBuilder1_Value = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FilterControlPanel1 = New ixlemex.FilterControlPanel()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.ApplyFilterButton = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ClearFilterButton = New System.Windows.Forms.Button()
        Me.cbShowStorn = New System.Windows.Forms.CheckBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.cbLoadResAuto = New System.Windows.Forms.CheckBox()
        Me.cbSelectMech = New System.Windows.Forms.CheckBox()
        Me.cbSelectPos = New System.Windows.Forms.CheckBox()
        Me.cbSelectMat = New System.Windows.Forms.CheckBox()
        Me.cbSelectWork = New System.Windows.Forms.CheckBox()
        Me.cbCheckSelected = New System.Windows.Forms.CheckBox()
        Me.cbSelectAll = New System.Windows.Forms.CheckBox()
        Me.ResourcesDataSet = New System.Data.DataSet()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.FavoriteResourcesGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResourcesView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResourcesTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterBuilder1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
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
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.FavoriteResourcesGridView, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.FilterBuilder1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.FilterControlPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel2, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'FavoriteResourcesGridView
        '
        Me.FavoriteResourcesGridView.AllowUserToAddRows = False
        Me.FavoriteResourcesGridView.AllowUserToDeleteRows = False
        Me.FavoriteResourcesGridView.AutoGenerateColumns = False
        Me.FavoriteResourcesGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.DisplayedCells
        Me.FavoriteResourcesGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FavoriteResourcesGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IsFavoriteResourceDataGridViewTextBoxColumn, Me.CodeDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn2, Me.SumCost, Me.PctOfSmetaCost, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn1, Me.NewMeasure, Me.MeasureCoeff, Me.Status})
        Me.FavoriteResourcesGridView.DataSource = Me.ResourcesView
        resources.ApplyResources(Me.FavoriteResourcesGridView, "FavoriteResourcesGridView")
        Me.FavoriteResourcesGridView.Name = "FavoriteResourcesGridView"
        '
        'IsFavoriteResourceDataGridViewTextBoxColumn
        '
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.DataPropertyName = "isFavoriteResource"
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.FalseValue = "False"
        resources.ApplyResources(Me.IsFavoriteResourceDataGridViewTextBoxColumn, "IsFavoriteResourceDataGridViewTextBoxColumn")
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.Name = "IsFavoriteResourceDataGridViewTextBoxColumn"
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.IsFavoriteResourceDataGridViewTextBoxColumn.TrueValue = "True"
        '
        'CodeDataGridViewTextBoxColumn
        '
        Me.CodeDataGridViewTextBoxColumn.DataPropertyName = "Code"
        resources.ApplyResources(Me.CodeDataGridViewTextBoxColumn, "CodeDataGridViewTextBoxColumn")
        Me.CodeDataGridViewTextBoxColumn.Name = "CodeDataGridViewTextBoxColumn"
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
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Norm"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Measure"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'NewMeasure
        '
        Me.NewMeasure.DataPropertyName = "NewMeasure"
        resources.ApplyResources(Me.NewMeasure, "NewMeasure")
        Me.NewMeasure.Name = "NewMeasure"
        '
        'MeasureCoeff
        '
        Me.MeasureCoeff.DataPropertyName = "MeasureCoeff"
        resources.ApplyResources(Me.MeasureCoeff, "MeasureCoeff")
        Me.MeasureCoeff.Name = "MeasureCoeff"
        '
        'Status
        '
        Me.Status.DataPropertyName = "Status"
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.Maroon
        Me.Status.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.Status, "Status")
        Me.Status.Name = "Status"
        '
        'ResourcesView
        '
        Me.ResourcesView.RowFilter = "Storno<>0"
        Me.ResourcesView.Sort = "SumCost DESC"
        Me.ResourcesView.Table = Me.ResourcesTable
        '
        'ResourcesTable
        '
        Me.ResourcesTable.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn1, Me.DataColumn2, Me.DataColumn3, Me.DataColumn4, Me.DataColumn5, Me.DataColumn6, Me.DataColumn7, Me.DataColumn8, Me.DataColumn9, Me.DataColumn10, Me.PctOfSmetaCostDataColumn, Me.DataColumn11})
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
        Me.DataColumn10.DefaultValue = CType(0, Double)
        '
        'PctOfSmetaCostDataColumn
        '
        Me.PctOfSmetaCostDataColumn.Caption = "% от стоимости"
        Me.PctOfSmetaCostDataColumn.ColumnName = "PctOfSmetaCost"
        Me.PctOfSmetaCostDataColumn.DataType = GetType(Double)
        Me.PctOfSmetaCostDataColumn.DefaultValue = CType(0, Double)
        '
        'DataColumn11
        '
        Me.DataColumn11.ColumnName = "Storno"
        Me.DataColumn11.DataType = GetType(Boolean)
        '
        'FilterBuilder1
        '
        Me.FilterBuilder1.ApplyFilterButton = Nothing
        Me.FilterBuilder1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleVertical
        Me.FilterBuilder1.ClearFilterButton = Nothing
        Me.FilterBuilder1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FilterBuilder1_AndOr, Me.FilterBuilder1_FieldName, Me.FilterBuilder1_Compare, Me.FilterBuilder1_Value})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.FilterBuilder1.DefaultCellStyle = DataGridViewCellStyle6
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
        'FilterControlPanel1
        '
        Me.FilterControlPanel1.ControlledFilter = Me.FilterBuilder1
        resources.ApplyResources(Me.FilterControlPanel1, "FilterControlPanel1")
        Me.FilterControlPanel1.Name = "FilterControlPanel1"
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.ApplyFilterButton)
        Me.FlowLayoutPanel2.Controls.Add(Me.ClearFilterButton)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbShowStorn)
        resources.ApplyResources(Me.FlowLayoutPanel2, "FlowLayoutPanel2")
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        '
        'ApplyFilterButton
        '
        resources.ApplyResources(Me.ApplyFilterButton, "ApplyFilterButton")
        Me.ApplyFilterButton.ImageList = Me.ImageList1
        Me.ApplyFilterButton.Name = "ApplyFilterButton"
        Me.ApplyFilterButton.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ImageList1.Images.SetKeyName(0, "Filter.png")
        Me.ImageList1.Images.SetKeyName(1, "ClearFilter.png")
        '
        'ClearFilterButton
        '
        resources.ApplyResources(Me.ClearFilterButton, "ClearFilterButton")
        Me.ClearFilterButton.ImageList = Me.ImageList1
        Me.ClearFilterButton.Name = "ClearFilterButton"
        Me.ClearFilterButton.UseVisualStyleBackColor = True
        '
        'cbShowStorn
        '
        resources.ApplyResources(Me.cbShowStorn, "cbShowStorn")
        Me.cbShowStorn.Name = "cbShowStorn"
        Me.cbShowStorn.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.cbLoadResAuto)
        Me.Panel1.Controls.Add(Me.cbSelectMech)
        Me.Panel1.Controls.Add(Me.cbSelectPos)
        Me.Panel1.Controls.Add(Me.cbSelectMat)
        Me.Panel1.Controls.Add(Me.cbSelectWork)
        Me.Panel1.Controls.Add(Me.cbCheckSelected)
        Me.Panel1.Controls.Add(Me.cbSelectAll)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'cbLoadResAuto
        '
        resources.ApplyResources(Me.cbLoadResAuto, "cbLoadResAuto")
        Me.cbLoadResAuto.Name = "cbLoadResAuto"
        Me.cbLoadResAuto.UseVisualStyleBackColor = True
        '
        'cbSelectMech
        '
        resources.ApplyResources(Me.cbSelectMech, "cbSelectMech")
        Me.cbSelectMech.Name = "cbSelectMech"
        Me.cbSelectMech.ThreeState = True
        Me.cbSelectMech.UseVisualStyleBackColor = True
        '
        'cbSelectPos
        '
        resources.ApplyResources(Me.cbSelectPos, "cbSelectPos")
        Me.cbSelectPos.Name = "cbSelectPos"
        Me.cbSelectPos.ThreeState = True
        Me.cbSelectPos.UseVisualStyleBackColor = True
        '
        'cbSelectMat
        '
        resources.ApplyResources(Me.cbSelectMat, "cbSelectMat")
        Me.cbSelectMat.Name = "cbSelectMat"
        Me.cbSelectMat.ThreeState = True
        Me.cbSelectMat.UseVisualStyleBackColor = True
        '
        'cbSelectWork
        '
        resources.ApplyResources(Me.cbSelectWork, "cbSelectWork")
        Me.cbSelectWork.Name = "cbSelectWork"
        Me.cbSelectWork.ThreeState = True
        Me.cbSelectWork.UseVisualStyleBackColor = True
        '
        'cbCheckSelected
        '
        resources.ApplyResources(Me.cbCheckSelected, "cbCheckSelected")
        Me.cbCheckSelected.Name = "cbCheckSelected"
        Me.cbCheckSelected.ThreeState = True
        Me.cbCheckSelected.UseVisualStyleBackColor = True
        '
        'cbSelectAll
        '
        resources.ApplyResources(Me.cbSelectAll, "cbSelectAll")
        Me.cbSelectAll.Name = "cbSelectAll"
        Me.cbSelectAll.ThreeState = True
        Me.cbSelectAll.UseVisualStyleBackColor = True
        '
        'ResourcesDataSet
        '
        Me.ResourcesDataSet.DataSetName = "ResourcesDataSet"
        Me.ResourcesDataSet.Tables.AddRange(New System.Data.DataTable() {Me.ResourcesTable})
        '
        'LoadFavoriteResources
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.MinimizeBox = False
        Me.Name = "LoadFavoriteResources"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.FavoriteResourcesGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResourcesView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResourcesTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterBuilder1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ResourcesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FavoriteResourcesGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ResourcesDataSet As System.Data.DataSet
    Friend WithEvents ResourcesTable As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn8 As System.Data.DataColumn
    Friend WithEvents MeasureDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NormDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceNormDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceFactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PriceregionalDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ResourcesView As System.Data.DataView
    Friend WithEvents FilterBuilder1 As ixlemex.FilterBuilder
    Friend WithEvents FilterBuilder1_AndOr As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents FilterBuilder1_FieldName As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents FilterBuilder1_Compare As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents FilterBuilder1_Value As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FilterControlPanel1 As ixlemex.FilterControlPanel
    Friend WithEvents DataColumn9 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents favPctLabel As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents favCostLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents allSumCostLabel As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PctOfSmetaCostDataColumn As System.Data.DataColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents cbShowStorn As System.Windows.Forms.CheckBox
    Friend WithEvents ApplyFilterButton As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ClearFilterButton As System.Windows.Forms.Button
    Friend WithEvents cbSelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents cbSelectPos As System.Windows.Forms.CheckBox
    Friend WithEvents cbSelectMat As System.Windows.Forms.CheckBox
    Friend WithEvents cbSelectMech As System.Windows.Forms.CheckBox
    Friend WithEvents cbSelectWork As System.Windows.Forms.CheckBox
    Friend WithEvents cbCheckSelected As System.Windows.Forms.CheckBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents cbLoadResAuto As System.Windows.Forms.CheckBox
    Friend WithEvents IsFavoriteResourceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CodeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SumCost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PctOfSmetaCost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewMeasure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MeasureCoeff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Status As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
End Namespace
