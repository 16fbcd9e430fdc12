<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ARPSEdit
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ARPSEdit))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.ctrlArpsCoeff = New ConstructionProject.Coeff()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.AddAllCoeffButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.ctrlCoeff = New ConstructionProject.Coeff()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.addAllLimitCostsButton = New System.Windows.Forms.Button()
        Me.ctrlArpsLimitCost = New ConstructionProject.LimitCost()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ctrlLimitCost = New ConstructionProject.LimitCost()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.cbSmetaType = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.dgv_WorkVolMeasureCoeff = New System.Windows.Forms.DataGridView()
        Me.SN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Chapter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PositionName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WorkVolum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Measure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MeasureCoeff = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewMeasure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.ctrlCoeffTemplate = New ConstructionProject.Coeff()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbSelect = New System.Windows.Forms.ToolStripButton()
        Me.tsbCreate = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbImport = New System.Windows.Forms.ToolStripButton()
        Me.tsbExport = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tbCurrentTemplate = New System.Windows.Forms.ToolStripTextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        CType(Me.dgv_WorkVolMeasureCoeff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel3)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel5)
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.ctrlArpsCoeff, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 0, 2)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'ctrlArpsCoeff
        '
        resources.ApplyResources(Me.ctrlArpsCoeff, "ctrlArpsCoeff")
        Me.ctrlArpsCoeff.Name = "ctrlArpsCoeff"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.AddAllCoeffButton, 0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'AddAllCoeffButton
        '
        resources.ApplyResources(Me.AddAllCoeffButton, "AddAllCoeffButton")
        Me.AddAllCoeffButton.Name = "AddAllCoeffButton"
        Me.AddAllCoeffButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.ctrlCoeff, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'ctrlCoeff
        '
        resources.ApplyResources(Me.ctrlCoeff, "ctrlCoeff")
        Me.ctrlCoeff.Name = "ctrlCoeff"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.TableLayoutPanel6)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.TableLayoutPanel7)
        '
        'TableLayoutPanel6
        '
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.TableLayoutPanel8, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ctrlArpsLimitCost, 0, 1)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TableLayoutPanel8
        '
        resources.ApplyResources(Me.TableLayoutPanel8, "TableLayoutPanel8")
        Me.TableLayoutPanel8.Controls.Add(Me.addAllLimitCostsButton, 0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        '
        'addAllLimitCostsButton
        '
        resources.ApplyResources(Me.addAllLimitCostsButton, "addAllLimitCostsButton")
        Me.addAllLimitCostsButton.Name = "addAllLimitCostsButton"
        Me.addAllLimitCostsButton.UseVisualStyleBackColor = True
        '
        'ctrlArpsLimitCost
        '
        resources.ApplyResources(Me.ctrlArpsLimitCost, "ctrlArpsLimitCost")
        Me.ctrlArpsLimitCost.Name = "ctrlArpsLimitCost"
        '
        'TableLayoutPanel7
        '
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.Label4, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.ctrlLimitCost, 0, 1)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'ctrlLimitCost
        '
        resources.ApplyResources(Me.ctrlLimitCost, "ctrlLimitCost")
        Me.ctrlLimitCost.Name = "ctrlLimitCost"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.cbSmetaType)
        Me.TabPage3.Controls.Add(Me.Label5)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'cbSmetaType
        '
        Me.cbSmetaType.FormattingEnabled = True
        resources.ApplyResources(Me.cbSmetaType, "cbSmetaType")
        Me.cbSmetaType.Name = "cbSmetaType"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer2)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainer1)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.dgv_WorkVolMeasureCoeff)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'dgv_WorkVolMeasureCoeff
        '
        Me.dgv_WorkVolMeasureCoeff.AllowUserToAddRows = False
        Me.dgv_WorkVolMeasureCoeff.AllowUserToDeleteRows = False
        Me.dgv_WorkVolMeasureCoeff.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv_WorkVolMeasureCoeff.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SN, Me.Chapter, Me.PositionName, Me.WorkVolum, Me.Measure, Me.MeasureCoeff, Me.NewMeasure})
        resources.ApplyResources(Me.dgv_WorkVolMeasureCoeff, "dgv_WorkVolMeasureCoeff")
        Me.dgv_WorkVolMeasureCoeff.Name = "dgv_WorkVolMeasureCoeff"
        Me.dgv_WorkVolMeasureCoeff.RowTemplate.Height = 24
        '
        'SN
        '
        Me.SN.DataPropertyName = "SN"
        resources.ApplyResources(Me.SN, "SN")
        Me.SN.Name = "SN"
        Me.SN.ReadOnly = True
        '
        'Chapter
        '
        Me.Chapter.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Chapter.DataPropertyName = "Chapter"
        Me.Chapter.FillWeight = 40.0!
        resources.ApplyResources(Me.Chapter, "Chapter")
        Me.Chapter.Name = "Chapter"
        Me.Chapter.ReadOnly = True
        '
        'PositionName
        '
        Me.PositionName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PositionName.DataPropertyName = "Name"
        Me.PositionName.FillWeight = 60.0!
        resources.ApplyResources(Me.PositionName, "PositionName")
        Me.PositionName.Name = "PositionName"
        Me.PositionName.ReadOnly = True
        '
        'WorkVolum
        '
        Me.WorkVolum.DataPropertyName = "WorkVolum"
        resources.ApplyResources(Me.WorkVolum, "WorkVolum")
        Me.WorkVolum.Name = "WorkVolum"
        Me.WorkVolum.ReadOnly = True
        '
        'Measure
        '
        Me.Measure.DataPropertyName = "Measure"
        resources.ApplyResources(Me.Measure, "Measure")
        Me.Measure.Name = "Measure"
        Me.Measure.ReadOnly = True
        '
        'MeasureCoeff
        '
        Me.MeasureCoeff.DataPropertyName = "MeasureCoeff"
        resources.ApplyResources(Me.MeasureCoeff, "MeasureCoeff")
        Me.MeasureCoeff.Name = "MeasureCoeff"
        '
        'NewMeasure
        '
        Me.NewMeasure.DataPropertyName = "NewMeasure"
        resources.ApplyResources(Me.NewMeasure, "NewMeasure")
        Me.NewMeasure.Name = "NewMeasure"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel9)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel9
        '
        resources.ApplyResources(Me.TableLayoutPanel9, "TableLayoutPanel9")
        Me.TableLayoutPanel9.Controls.Add(Me.ctrlCoeffTemplate, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        '
        'ctrlCoeffTemplate
        '
        resources.ApplyResources(Me.ctrlCoeffTemplate, "ctrlCoeffTemplate")
        Me.ctrlCoeffTemplate.Name = "ctrlCoeffTemplate"
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbSave, Me.tsbSelect, Me.tsbCreate, Me.ToolStripSeparator1, Me.tsbImport, Me.tsbExport, Me.ToolStripLabel1, Me.tbCurrentTemplate})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbSave
        '
        Me.tsbSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbSave, "tsbSave")
        Me.tsbSave.Name = "tsbSave"
        '
        'tsbSelect
        '
        Me.tsbSelect.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSelect.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbSelect, "tsbSelect")
        Me.tsbSelect.Name = "tsbSelect"
        '
        'tsbCreate
        '
        Me.tsbCreate.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCreate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbCreate, "tsbCreate")
        Me.tsbCreate.Name = "tsbCreate"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'tsbImport
        '
        Me.tsbImport.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbImport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbImport, "tsbImport")
        Me.tsbImport.Name = "tsbImport"
        '
        'tsbExport
        '
        Me.tsbExport.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbExport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbExport, "tsbExport")
        Me.tsbExport.Name = "tsbExport"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        '
        'tbCurrentTemplate
        '
        resources.ApplyResources(Me.tbCurrentTemplate, "tbCurrentTemplate")
        Me.tbCurrentTemplate.Name = "tbCurrentTemplate"
        Me.tbCurrentTemplate.ReadOnly = True
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.OkButton, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'OkButton
        '
        resources.ApplyResources(Me.OkButton, "OkButton")
        Me.OkButton.Name = "OkButton"
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'Cancel_Button
        '
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.UseVisualStyleBackColor = True
        '
        'ARPSEdit
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ARPSEdit"
        Me.ShowInTaskbar = False
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        CType(Me.dgv_WorkVolMeasureCoeff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents ctrlCoeff As Coeff
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ctrlArpsCoeff As Coeff
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents AddAllCoeffButton As Button
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents Label2 As Label
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents SplitContainer2 As SplitContainer
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents Label3 As Label
    Friend WithEvents TableLayoutPanel8 As TableLayoutPanel
    Friend WithEvents addAllLimitCostsButton As Button
    Friend WithEvents Label4 As Label
    Friend WithEvents ctrlArpsLimitCost As LimitCost
    Friend WithEvents ctrlLimitCost As LimitCost
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents cbSmetaType As ComboBox
    Friend WithEvents Label5 As Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents dgv_WorkVolMeasureCoeff As System.Windows.Forms.DataGridView
    Friend WithEvents SN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Chapter As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PositionName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WorkVolum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Measure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MeasureCoeff As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewMeasure As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabPage5 As TabPage
    Friend WithEvents TableLayoutPanel9 As TableLayoutPanel
    Friend WithEvents ctrlCoeffTemplate As Coeff
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbCreate As ToolStripButton
    Friend WithEvents tsbSelect As ToolStripButton
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents tbCurrentTemplate As ToolStripTextBox
    Friend WithEvents tsbSave As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents tsbImport As ToolStripButton
    Friend WithEvents tsbExport As ToolStripButton
End Class
