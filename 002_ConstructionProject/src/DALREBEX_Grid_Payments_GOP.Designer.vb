<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_Grid_Payments_GOP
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_Grid_Payments_GOP))
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SGrid_GOP = New WinFrame.WinGrid.WinGrid()
        Me.Dogovor = New WinFrame.WinGrid.GridColumn()
        Me.DG_Start = New WinFrame.WinGrid.Specialized.GridDateTimeColumn()
        Me.DG_Finish = New WinFrame.WinGrid.Specialized.GridDateTimeColumn()
        Me.DG_Total = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.DG_TotalPay = New WinFrame.WinGrid.Specialized.GridDoubleColumn()
        Me.CTMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TSMI_1_AddTask = New System.Windows.Forms.ToolStripMenuItem()
        Me.TSMI_2_DeleteTask = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label2_CostIN = New System.Windows.Forms.Label()
        Me.Label1_Payments = New System.Windows.Forms.Label()
        Me.Label2_CostINValue = New System.Windows.Forms.Label()
        Me.Label1_PaymentsValue = New System.Windows.Forms.Label()
        Me.Button2_Undo = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.HelpProvider_Payments_GOP = New System.Windows.Forms.HelpProvider()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.CTMenuStrip1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.SGrid_GOP)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        '
        'SGrid_GOP
        '
        Me.SGrid_GOP.AllowDrop = True
        Me.SGrid_GOP.AllowRowResize = True
        Me.SGrid_GOP.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.Dogovor, Me.DG_Start, Me.DG_Finish, Me.DG_Total, Me.DG_TotalPay})
        Me.SGrid_GOP.ContextMenuStrip = Me.CTMenuStrip1
        resources.ApplyResources(Me.SGrid_GOP, "SGrid_GOP")
        Me.HelpProvider_Payments_GOP.SetHelpNavigator(Me.SGrid_GOP, CType(resources.GetObject("SGrid_GOP.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.SGrid_GOP.KeyboardEditMode = WinFrame.WinGrid.KeyboardEditMode.Minimal
        Me.SGrid_GOP.Name = "SGrid_GOP"
        Me.SGrid_GOP.Renderer = Office2007Renderer1
        Me.SGrid_GOP.RowEditMode = WinFrame.WinGrid.RowEditMode.EditControl
        Me.SGrid_GOP.RowHighlightType = WinFrame.WinGrid.RowHighlightType.Smart
        Me.SGrid_GOP.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.Cell
        Me.HelpProvider_Payments_GOP.SetShowHelp(Me.SGrid_GOP, CType(resources.GetObject("SGrid_GOP.ShowHelp"), Boolean))
        Me.SGrid_GOP.ShowRowHeaders = True
        Me.SGrid_GOP.SortColumn = Me.Dogovor
        '
        'Dogovor
        '
        Me.Dogovor.AllowEditing = False
        Me.Dogovor.DataPropertyName = "Dogovor"
        Me.Dogovor.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.Dogovor, "Dogovor")
        Me.Dogovor.Width = 252
        '
        'DG_Start
        '
        Me.DG_Start.AllowEditing = False
        Me.DG_Start.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.DG_Start.DataFormatString = "{0:d}"
        Me.DG_Start.DataPropertyName = "DG_Start"
        Me.DG_Start.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.DG_Start.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.DG_Start, "DG_Start")
        '
        'DG_Finish
        '
        Me.DG_Finish.AllowEditing = False
        Me.DG_Finish.CellHorizontalAlignment = System.Drawing.StringAlignment.Center
        Me.DG_Finish.DataFormatString = "{0:d}"
        Me.DG_Finish.DataPropertyName = "DG_Finish"
        Me.DG_Finish.EditorType = GetType(WinFrame.WinGrid.GridDateTimeEditor)
        Me.DG_Finish.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.DG_Finish, "DG_Finish")
        '
        'DG_Total
        '
        Me.DG_Total.AllowEditing = False
        Me.DG_Total.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.DG_Total.DataFormatString = "{0:N2}"
        Me.DG_Total.DataPropertyName = "DG_Total"
        Me.DG_Total.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.DG_Total, "DG_Total")
        '
        'DG_TotalPay
        '
        Me.DG_TotalPay.AllowEditing = False
        Me.DG_TotalPay.CellHorizontalAlignment = System.Drawing.StringAlignment.Far
        Me.DG_TotalPay.DataFormatString = "{0:N2}"
        Me.DG_TotalPay.DataPropertyName = "DG_TotalPay"
        Me.DG_TotalPay.HeaderHorizontalAlignment = System.Drawing.StringAlignment.Center
        resources.ApplyResources(Me.DG_TotalPay, "DG_TotalPay")
        '
        'CTMenuStrip1
        '
        Me.CTMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSMI_1_AddTask, Me.TSMI_2_DeleteTask})
        Me.CTMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.CTMenuStrip1, "CTMenuStrip1")
        '
        'TSMI_1_AddTask
        '
        Me.TSMI_1_AddTask.Name = "TSMI_1_AddTask"
        resources.ApplyResources(Me.TSMI_1_AddTask, "TSMI_1_AddTask")
        '
        'TSMI_2_DeleteTask
        '
        Me.TSMI_2_DeleteTask.Name = "TSMI_2_DeleteTask"
        resources.ApplyResources(Me.TSMI_2_DeleteTask, "TSMI_2_DeleteTask")
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2_CostIN)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1_Payments)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2_CostINValue)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1_PaymentsValue)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Button2_Undo)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1)
        '
        'Label2_CostIN
        '
        resources.ApplyResources(Me.Label2_CostIN, "Label2_CostIN")
        Me.Label2_CostIN.Name = "Label2_CostIN"
        Me.HelpProvider_Payments_GOP.SetShowHelp(Me.Label2_CostIN, CType(resources.GetObject("Label2_CostIN.ShowHelp"), Boolean))
        '
        'Label1_Payments
        '
        resources.ApplyResources(Me.Label1_Payments, "Label1_Payments")
        Me.Label1_Payments.Name = "Label1_Payments"
        Me.HelpProvider_Payments_GOP.SetShowHelp(Me.Label1_Payments, CType(resources.GetObject("Label1_Payments.ShowHelp"), Boolean))
        '
        'Label2_CostINValue
        '
        Me.Label2_CostINValue.AutoEllipsis = True
        resources.ApplyResources(Me.Label2_CostINValue, "Label2_CostINValue")
        Me.Label2_CostINValue.Name = "Label2_CostINValue"
        Me.HelpProvider_Payments_GOP.SetShowHelp(Me.Label2_CostINValue, CType(resources.GetObject("Label2_CostINValue.ShowHelp"), Boolean))
        '
        'Label1_PaymentsValue
        '
        Me.Label1_PaymentsValue.AutoEllipsis = True
        resources.ApplyResources(Me.Label1_PaymentsValue, "Label1_PaymentsValue")
        Me.Label1_PaymentsValue.Name = "Label1_PaymentsValue"
        Me.HelpProvider_Payments_GOP.SetShowHelp(Me.Label1_PaymentsValue, CType(resources.GetObject("Label1_PaymentsValue.ShowHelp"), Boolean))
        '
        'Button2_Undo
        '
        resources.ApplyResources(Me.Button2_Undo, "Button2_Undo")
        Me.Button2_Undo.Image = My.Resources.DALREBEX_Resources.UndoButton
        Me.Button2_Undo.Name = "Button2_Undo"
        Me.Button2_Undo.Tag = "Отменить последнее действие"
        Me.Button2_Undo.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DALREBEX_Grid_Payments_GOP
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DALREBEX_Grid_Payments_GOP"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.CTMenuStrip1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents SGrid_GOP As WinFrame.WinGrid.WinGrid
    Friend WithEvents Dogovor As WinFrame.WinGrid.GridColumn
    Friend WithEvents DG_Start As WinFrame.WinGrid.Specialized.GridDateTimeColumn
    Friend WithEvents DG_Finish As WinFrame.WinGrid.Specialized.GridDateTimeColumn
    Friend WithEvents DG_Total As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2_Undo As Button
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents HelpProvider_Payments_GOP As HelpProvider
    Friend WithEvents CTMenuStrip1 As ContextMenuStrip
    Friend WithEvents Label2_CostIN As Label
    Friend WithEvents Label1_Payments As Label
    Friend WithEvents Label2_CostINValue As Label
    Friend WithEvents Label1_PaymentsValue As Label
    Friend WithEvents DG_TotalPay As WinFrame.WinGrid.Specialized.GridDoubleColumn
    Friend WithEvents TSMI_1_AddTask As ToolStripMenuItem
    Friend WithEvents TSMI_2_DeleteTask As ToolStripMenuItem
End Class
