<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARPSDocTotals
    Inherits System.Windows.Forms.UserControl

    'UserControl1 overrides dispose to clean up the component list.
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
        Dim WindowsXPRenderer1 As WinFrame.WinGrid.Rendering.WindowsXPRenderer = New WinFrame.WinGrid.Rendering.WindowsXPRenderer
        Me.sGrid = New WinFrame.WinGrid.WinGrid
        Me.colNo = New WinFrame.WinGrid.GridColumn
        Me.colCode = New WinFrame.WinGrid.GridColumn
        Me.colName = New WinFrame.WinGrid.GridColumn
        Me.colCost = New WinFrame.WinGrid.GridColumn
        Me.colDirectCosts = New WinFrame.WinGrid.GridColumn
        Me.colBasicSalary = New WinFrame.WinGrid.GridColumn
        Me.colMachinistSalary = New WinFrame.WinGrid.GridColumn
        Me.colMaterial = New WinFrame.WinGrid.GridColumn
        Me.colMachinery = New WinFrame.WinGrid.GridColumn
        Me.colOverheads = New WinFrame.WinGrid.GridColumn
        Me.colProfit = New WinFrame.WinGrid.GridColumn
        Me.SuspendLayout()
        '
        'sGrid
        '
        Me.sGrid.AllowMultipleSelection = False
        Me.sGrid.ColumnClickBehavior = WinFrame.WinGrid.ColumnClickBehavior.None
        Me.sGrid.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.colNo, Me.colCode, Me.colName, Me.colCost, Me.colDirectCosts, Me.colBasicSalary, Me.colMachinistSalary, Me.colMaterial, Me.colMachinery, Me.colOverheads, Me.colProfit})
        Me.sGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sGrid.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
        Me.sGrid.HighlightImages = False
        Me.sGrid.ImageTextSeparation = 5
        Me.sGrid.Location = New System.Drawing.Point(0, 0)
        Me.sGrid.Name = "sGrid"
        Me.sGrid.PrimaryColumn = Me.colName
        Me.sGrid.Renderer = WindowsXPRenderer1
        Me.sGrid.RowDragBehavior = WinFrame.WinGrid.RowDragBehavior.Move
        Me.sGrid.RowHighlightType = WinFrame.WinGrid.RowHighlightType.FullRow
        Me.sGrid.ShowTreeButtons = True
        Me.sGrid.Size = New System.Drawing.Size(1280, 806)
        Me.sGrid.TabIndex = 0
        Me.sGrid.WhitespaceClickBehavior = WinFrame.WinGrid.WhitespaceClickBehavior.Ignore
        '
        'colNo
        '
        Me.colNo.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.colNo.DataPropertyName = "No"
        Me.colNo.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.colNo.HeaderText = "№"
        Me.colNo.Width = 50
        '
        'colCode
        '
        Me.colCode.DataPropertyName = "Code"
        Me.colCode.HeaderText = "Код"
        '
        'colName
        '
        Me.colName.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.AllCells
        Me.colName.DataPropertyName = "Name"
        Me.colName.HeaderText = "Наименование"
        '
        'colCost
        '
        Me.colCost.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.colCost.DataPropertyName = "Cost"
        Me.colCost.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.colCost.HeaderText = "ИТОГО"
        Me.colCost.Width = 110
        '
        'colDirectCosts
        '
        Me.colDirectCosts.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.colDirectCosts.DataPropertyName = "CorrectedDirectCosts"
        Me.colDirectCosts.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.colDirectCosts.HeaderText = "ПЗ"
        Me.colDirectCosts.Width = 110
        '
        'colBasicSalary
        '
        Me.colBasicSalary.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.colBasicSalary.DataPropertyName = "CorrectedBasicSalary"
        Me.colBasicSalary.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.colBasicSalary.HeaderText = "ОЗП"
        Me.colBasicSalary.Width = 110
        '
        'colMachinistSalary
        '
        Me.colMachinistSalary.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.colMachinistSalary.DataPropertyName = "CorrectedMachinistSalary"
        Me.colMachinistSalary.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.colMachinistSalary.HeaderText = "ЗПМ"
        Me.colMachinistSalary.Width = 110
        '
        'colMaterial
        '
        Me.colMaterial.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.colMaterial.DataPropertyName = "CorrectedMaterialCost"
        Me.colMaterial.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.colMaterial.HeaderText = "МАТ"
        Me.colMaterial.Width = 110
        '
        'colMachinery
        '
        Me.colMachinery.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.colMachinery.DataPropertyName = "CorrectedMachineryCost"
        Me.colMachinery.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.colMachinery.HeaderText = "ЭММ"
        Me.colMachinery.Width = 110
        '
        'colOverheads
        '
        Me.colOverheads.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.colOverheads.DataPropertyName = "CorrectedOverheads"
        Me.colOverheads.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.colOverheads.HeaderText = "НР"
        Me.colOverheads.Width = 110
        '
        'colProfit
        '
        Me.colProfit.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.colProfit.DataPropertyName = "CorrectedProfit"
        Me.colProfit.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.colProfit.HeaderText = "СП"
        Me.colProfit.Width = 110
        '
        'ARPSDocTotals
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.sGrid)
        Me.Name = "ARPSDocTotals"
        Me.Size = New System.Drawing.Size(1280, 806)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents sGrid As WinFrame.WinGrid.WinGrid
    Friend WithEvents colDirectCosts As WinFrame.WinGrid.GridColumn
    Friend WithEvents colNo As WinFrame.WinGrid.GridColumn
    Friend WithEvents colCode As WinFrame.WinGrid.GridColumn
    Friend WithEvents colName As WinFrame.WinGrid.GridColumn
    Friend WithEvents colBasicSalary As WinFrame.WinGrid.GridColumn
    Friend WithEvents colMachinistSalary As WinFrame.WinGrid.GridColumn
    Friend WithEvents colMaterial As WinFrame.WinGrid.GridColumn
    Friend WithEvents colMachinery As WinFrame.WinGrid.GridColumn
    Friend WithEvents colOverheads As WinFrame.WinGrid.GridColumn
    Friend WithEvents colProfit As WinFrame.WinGrid.GridColumn
    Friend WithEvents colCost As WinFrame.WinGrid.GridColumn

End Class
