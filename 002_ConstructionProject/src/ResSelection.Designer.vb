<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResSelection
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResSelection))
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Me.Button3_AddChossen = New System.Windows.Forms.Button()
        Me.Button5_Cancel = New System.Windows.Forms.Button()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SGrid_ResList = New WinFrame.WinGrid.WinGrid()
        Me.Checked = New WinFrame.WinGrid.Specialized.GridCheckBoxColumn()
        Me.ID = New WinFrame.WinGrid.Specialized.GridIntegerColumn()
        Me.ResName = New WinFrame.WinGrid.GridColumn()
        Me.FValue = New WinFrame.WinGrid.GridColumn()
        Me.ML = New WinFrame.WinGrid.GridColumn()
        Me.CostIN = New WinFrame.WinGrid.GridColumn()
        Me.ResID = New WinFrame.WinGrid.GridColumn()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.HelpProvider_SMR_PROC = New System.Windows.Forms.HelpProvider()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button3_AddChossen
        '
        resources.ApplyResources(Me.Button3_AddChossen, "Button3_AddChossen")
        Me.Button3_AddChossen.Name = "Button3_AddChossen"
        Me.Button3_AddChossen.UseVisualStyleBackColor = True
        '
        'Button5_Cancel
        '
        resources.ApplyResources(Me.Button5_Cancel, "Button5_Cancel")
        Me.Button5_Cancel.Name = "Button5_Cancel"
        Me.Button5_Cancel.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer3
        '
        resources.ApplyResources(Me.SplitContainer3, "SplitContainer3")
        Me.SplitContainer3.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer3.Name = "SplitContainer3"
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.TextBox1)
        Me.SplitContainer3.Panel1.Controls.Add(Me.Label2)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.SGrid_ResList)
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'SGrid_ResList
        '
        Me.SGrid_ResList.AllowRowResize = True
        Me.SGrid_ResList.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.Checked, Me.ID, Me.ResName, Me.FValue, Me.ML, Me.CostIN, Me.ResID})
        resources.ApplyResources(Me.SGrid_ResList, "SGrid_ResList")
        Me.SGrid_ResList.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
        Me.SGrid_ResList.Name = "SGrid_ResList"
        Me.SGrid_ResList.PrimaryColumn = Me.ResName
        Me.SGrid_ResList.Renderer = Office2007Renderer1
        Me.SGrid_ResList.RowEditMode = WinFrame.WinGrid.RowEditMode.OnKey
        Me.SGrid_ResList.RowHighlightType = WinFrame.WinGrid.RowHighlightType.HighlightFocusedRow
        Me.SGrid_ResList.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Row
        Me.SGrid_ResList.ShowTreeButtons = True
        Me.SGrid_ResList.SortColumn = Me.ID
        '
        'Checked
        '
        Me.Checked.AllowEditing = False
        Me.Checked.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.ContentsAndHeader
        Me.Checked.AutoSizeIncludeHeader = True
        Me.Checked.DataPropertyName = "Checked"
        Me.Checked.EditorType = GetType(WinFrame.WinGrid.GridComboBoxEditor)
        resources.ApplyResources(Me.Checked, "Checked")
        Me.Checked.UseCellFont = False
        Me.Checked.Width = 20
        '
        'ID
        '
        Me.ID.AllowEditing = False
        Me.ID.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.MinimumWidth = 30
        Me.ID.Width = 30
        '
        'ResName
        '
        Me.ResName.AllowEditing = False
        Me.ResName.DataPropertyName = "ResName"
        resources.ApplyResources(Me.ResName, "ResName")
        Me.ResName.Width = 357
        '
        'FValue
        '
        Me.FValue.AllowEditing = False
        Me.FValue.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.FValue.DataPropertyName = "FValue"
        Me.FValue.ForeColorSource = WinFrame.WinGrid.CellForeColorSource.Cell
        Me.FValue.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.FValue, "FValue")
        Me.FValue.MinimumWidth = 60
        Me.FValue.Width = 60
        '
        'ML
        '
        Me.ML.AllowEditing = False
        Me.ML.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.ML.DataPropertyName = "ML"
        Me.ML.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ML, "ML")
        Me.ML.MinimumWidth = 40
        Me.ML.Width = 40
        '
        'CostIN
        '
        Me.CostIN.AllowEditing = False
        Me.CostIN.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.ContentsAndHeader
        Me.CostIN.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.CostIN.DataPropertyName = "CostIN"
        Me.CostIN.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.CostIN, "CostIN")
        Me.CostIN.MinimumWidth = 90
        '
        'ResID
        '
        Me.ResID.AllowEditing = False
        Me.ResID.DataPropertyName = "ResID"
        Me.ResID.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.ResID, "ResID")
        Me.ResID.Visible = False
        Me.ResID.Width = 56
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button3_AddChossen)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button5_Cancel)
        '
        'ResSelection
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.SplitContainer1)
        Me.HelpButton = True
        Me.HelpProvider_SMR_PROC.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.HelpProvider_SMR_PROC.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ResSelection"
        Me.HelpProvider_SMR_PROC.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel1.PerformLayout()
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button3_AddChossen As System.Windows.Forms.Button
    Friend WithEvents Button5_Cancel As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer3 As System.Windows.Forms.SplitContainer
    Friend WithEvents SGrid_ResList As WinFrame.WinGrid.WinGrid
    Private WithEvents ResName As WinFrame.WinGrid.GridColumn
    Private WithEvents FValue As WinFrame.WinGrid.GridColumn
    Private WithEvents ML As WinFrame.WinGrid.GridColumn
    Private WithEvents CostIN As WinFrame.WinGrid.GridColumn
    Private WithEvents ResID As WinFrame.WinGrid.GridColumn
    Friend WithEvents Checked As WinFrame.WinGrid.Specialized.GridCheckBoxColumn
    Friend WithEvents HelpProvider_SMR_PROC As System.Windows.Forms.HelpProvider
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ID As WinFrame.WinGrid.Specialized.GridIntegerColumn
End Class
