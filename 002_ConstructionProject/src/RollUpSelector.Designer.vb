<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RollUpSelector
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RollUpSelector))
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gbRollupManager = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbNoRollUp = New System.Windows.Forms.RadioButton()
        Me.rbRollUp = New System.Windows.Forms.RadioButton()
        Me.tbFV = New System.Windows.Forms.TextBox()
        Me.lbTaskName = New System.Windows.Forms.Label()
        Me.tbTaskName = New System.Windows.Forms.TextBox()
        Me.lbML = New System.Windows.Forms.Label()
        Me.lbFV = New System.Windows.Forms.Label()
        Me.cbML = New System.Windows.Forms.ComboBox()
        Me.wgSelSmetaRows = New WinFrame.WinGrid.WinGrid()
        Me.btCancel = New System.Windows.Forms.Button()
        Me.btAddRes = New System.Windows.Forms.Button()
        Me.btOK = New System.Windows.Forms.Button()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbCostTotal = New System.Windows.Forms.Label()
        Me.lbCostTotalValue = New System.Windows.Forms.Label()
        Me.lbEquipCostTotal = New System.Windows.Forms.Label()
        Me.lbEquipCostTotalValue = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbSubcon = New System.Windows.Forms.Label()
        Me.cboxSubcon = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbRollupManager.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.gbRollupManager, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.wgSelSmetaRows, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btCancel, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.btAddRes, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.btOK, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'gbRollupManager
        '
        Me.gbRollupManager.Controls.Add(Me.TableLayoutPanel2)
        resources.ApplyResources(Me.gbRollupManager, "gbRollupManager")
        Me.gbRollupManager.Name = "gbRollupManager"
        Me.TableLayoutPanel1.SetRowSpan(Me.gbRollupManager, 2)
        Me.gbRollupManager.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.rbNoRollUp, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.rbRollUp, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.tbFV, 0, 4)
        Me.TableLayoutPanel2.Controls.Add(Me.lbTaskName, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.tbTaskName, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.lbML, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.lbFV, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.cbML, 1, 4)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'rbNoRollUp
        '
        resources.ApplyResources(Me.rbNoRollUp, "rbNoRollUp")
        Me.TableLayoutPanel2.SetColumnSpan(Me.rbNoRollUp, 2)
        Me.rbNoRollUp.Name = "rbNoRollUp"
        Me.rbNoRollUp.UseVisualStyleBackColor = True
        '
        'rbRollUp
        '
        resources.ApplyResources(Me.rbRollUp, "rbRollUp")
        Me.rbRollUp.Checked = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.rbRollUp, 2)
        Me.rbRollUp.Name = "rbRollUp"
        Me.rbRollUp.TabStop = True
        Me.rbRollUp.UseVisualStyleBackColor = True
        '
        'tbFV
        '
        Me.tbFV.AllowDrop = True
        resources.ApplyResources(Me.tbFV, "tbFV")
        Me.tbFV.Name = "tbFV"
        '
        'lbTaskName
        '
        resources.ApplyResources(Me.lbTaskName, "lbTaskName")
        Me.lbTaskName.Name = "lbTaskName"
        '
        'tbTaskName
        '
        Me.tbTaskName.AllowDrop = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.tbTaskName, 2)
        resources.ApplyResources(Me.tbTaskName, "tbTaskName")
        Me.tbTaskName.Name = "tbTaskName"
        '
        'lbML
        '
        resources.ApplyResources(Me.lbML, "lbML")
        Me.lbML.Name = "lbML"
        '
        'lbFV
        '
        resources.ApplyResources(Me.lbFV, "lbFV")
        Me.lbFV.Name = "lbFV"
        '
        'cbML
        '
        Me.cbML.AllowDrop = True
        resources.ApplyResources(Me.cbML, "cbML")
        Me.cbML.FormattingEnabled = True
        Me.cbML.Name = "cbML"
        '
        'wgSelSmetaRows
        '
        Me.wgSelSmetaRows.CellDragBehavior = WinFrame.WinGrid.CellDragBehavior.Everywhere
        resources.ApplyResources(Me.wgSelSmetaRows, "wgSelSmetaRows")
        Me.wgSelSmetaRows.GridLines = WinFrame.WinGrid.GridLinesDisplayType.[Default]
        Me.wgSelSmetaRows.Name = "wgSelSmetaRows"
        Me.wgSelSmetaRows.Renderer = Office2007Renderer1
        Me.wgSelSmetaRows.RowDragBehavior = WinFrame.WinGrid.RowDragBehavior.Default
        Me.TableLayoutPanel1.SetRowSpan(Me.wgSelSmetaRows, 4)
        Me.wgSelSmetaRows.SelectionGranularity = WinFrame.WinGrid.SelectionGranularity.GridRow
        Me.wgSelSmetaRows.ShowTreeButtons = True
        '
        'btCancel
        '
        resources.ApplyResources(Me.btCancel, "btCancel")
        Me.btCancel.Name = "btCancel"
        Me.btCancel.UseVisualStyleBackColor = True
        '
        'btAddRes
        '
        resources.ApplyResources(Me.btAddRes, "btAddRes")
        Me.btAddRes.Name = "btAddRes"
        Me.btAddRes.UseVisualStyleBackColor = True
        '
        'btOK
        '
        resources.ApplyResources(Me.btOK, "btOK")
        Me.btOK.Name = "btOK"
        Me.btOK.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.lbCostTotal, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lbCostTotalValue, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lbEquipCostTotal, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.lbEquipCostTotalValue, 4, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'lbCostTotal
        '
        resources.ApplyResources(Me.lbCostTotal, "lbCostTotal")
        Me.lbCostTotal.Name = "lbCostTotal"
        '
        'lbCostTotalValue
        '
        resources.ApplyResources(Me.lbCostTotalValue, "lbCostTotalValue")
        Me.lbCostTotalValue.ForeColor = System.Drawing.Color.Maroon
        Me.lbCostTotalValue.Name = "lbCostTotalValue"
        '
        'lbEquipCostTotal
        '
        resources.ApplyResources(Me.lbEquipCostTotal, "lbEquipCostTotal")
        Me.lbEquipCostTotal.Name = "lbEquipCostTotal"
        '
        'lbEquipCostTotalValue
        '
        resources.ApplyResources(Me.lbEquipCostTotalValue, "lbEquipCostTotalValue")
        Me.lbEquipCostTotalValue.ForeColor = System.Drawing.Color.Maroon
        Me.lbEquipCostTotalValue.Name = "lbEquipCostTotalValue"
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.lbSubcon, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.cboxSubcon, 0, 1)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'lbSubcon
        '
        resources.ApplyResources(Me.lbSubcon, "lbSubcon")
        Me.lbSubcon.Name = "lbSubcon"
        '
        'cboxSubcon
        '
        Me.cboxSubcon.AllowDrop = True
        resources.ApplyResources(Me.cboxSubcon, "cboxSubcon")
        Me.cboxSubcon.FormattingEnabled = True
        Me.cboxSubcon.Name = "cboxSubcon"
        '
        'RollUpSelector
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "RollUpSelector"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gbRollupManager.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lbTaskName As Label
    Friend WithEvents lbFV As Label
    Friend WithEvents lbML As Label
    Friend WithEvents tbTaskName As TextBox
    Friend WithEvents tbFV As TextBox
    Friend WithEvents gbRollupManager As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents rbRollUp As RadioButton
    Friend WithEvents rbNoRollUp As RadioButton
    Friend WithEvents btAddRes As Button
    Friend WithEvents btOK As Button
    Friend WithEvents btCancel As Button
    Friend WithEvents wgSelSmetaRows As WinFrame.WinGrid.WinGrid
    Friend WithEvents cbML As ComboBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents lbCostTotal As Label
    Friend WithEvents lbCostTotalValue As Label
    Friend WithEvents lbEquipCostTotal As Label
    Friend WithEvents lbEquipCostTotalValue As Label
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents lbSubcon As Label
    Friend WithEvents cboxSubcon As ComboBox
End Class
