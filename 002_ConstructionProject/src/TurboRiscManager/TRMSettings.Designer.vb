Namespace TurboRiscManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TRMSettings
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TRMSettings))
        Me.nIterLabel = New System.Windows.Forms.Label()
        Me.useEvents = New System.Windows.Forms.CheckBox()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.CnlButton = New System.Windows.Forms.Button()
        Me.riskReserve = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SaveSettingsButton = New System.Windows.Forms.Button()
        Me.reserveTask = New System.Windows.Forms.CheckBox()
        Me.CalcProbabilitiesButton = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.probability = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.probability50 = New System.Windows.Forms.RadioButton()
        Me.probability75 = New System.Windows.Forms.RadioButton()
        Me.probability85 = New System.Windows.Forms.RadioButton()
        Me.probability90 = New System.Windows.Forms.RadioButton()
        Me.optimizeCalc = New System.Windows.Forms.CheckBox()
        Me.dgvTRMFields = New System.Windows.Forms.DataGridView()
        Me.FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FieldUsage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.estimateBudg = New System.Windows.Forms.CheckBox()
        Me.roundToDays = New System.Windows.Forms.CheckBox()
        Me.nIter = New System.Windows.Forms.TextBox()
        Me.riskReserveLabel = New System.Windows.Forms.Label()
        Me.recomendenIterLabel = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.probability.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgvTRMFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'nIterLabel
        '
        resources.ApplyResources(Me.nIterLabel, "nIterLabel")
        Me.nIterLabel.Name = "nIterLabel"
        '
        'useEvents
        '
        resources.ApplyResources(Me.useEvents, "useEvents")
        Me.useEvents.Name = "useEvents"
        Me.useEvents.UseVisualStyleBackColor = True
        '
        'StartButton
        '
        resources.ApplyResources(Me.StartButton, "StartButton")
        Me.StartButton.Name = "StartButton"
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'CnlButton
        '
        resources.ApplyResources(Me.CnlButton, "CnlButton")
        Me.CnlButton.Name = "CnlButton"
        Me.CnlButton.UseVisualStyleBackColor = True
        '
        'riskReserve
        '
        resources.ApplyResources(Me.riskReserve, "riskReserve")
        Me.riskReserve.Name = "riskReserve"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'SaveSettingsButton
        '
        resources.ApplyResources(Me.SaveSettingsButton, "SaveSettingsButton")
        Me.SaveSettingsButton.Name = "SaveSettingsButton"
        Me.SaveSettingsButton.UseVisualStyleBackColor = True
        '
        'reserveTask
        '
        resources.ApplyResources(Me.reserveTask, "reserveTask")
        Me.reserveTask.Name = "reserveTask"
        Me.reserveTask.UseVisualStyleBackColor = True
        '
        'CalcProbabilitiesButton
        '
        resources.ApplyResources(Me.CalcProbabilitiesButton, "CalcProbabilitiesButton")
        Me.CalcProbabilitiesButton.Name = "CalcProbabilitiesButton"
        Me.CalcProbabilitiesButton.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.reserveTask, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.CalcProbabilitiesButton, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.probability, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.riskReserve, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.SaveSettingsButton, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.StartButton, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.nIterLabel, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.optimizeCalc, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvTRMFields, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.estimateBudg, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.roundToDays, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.nIter, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.riskReserveLabel, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.recomendenIterLabel, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CnlButton, 6, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.useEvents, 4, 8)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'probability
        '
        resources.ApplyResources(Me.probability, "probability")
        Me.TableLayoutPanel1.SetColumnSpan(Me.probability, 4)
        Me.probability.Controls.Add(Me.TableLayoutPanel2)
        Me.probability.Name = "probability"
        Me.TableLayoutPanel1.SetRowSpan(Me.probability, 2)
        Me.probability.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.probability50, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.probability75, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.probability85, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.probability90, 0, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'probability50
        '
        resources.ApplyResources(Me.probability50, "probability50")
        Me.probability50.Name = "probability50"
        Me.probability50.TabStop = True
        Me.probability50.UseVisualStyleBackColor = True
        '
        'probability75
        '
        resources.ApplyResources(Me.probability75, "probability75")
        Me.probability75.Name = "probability75"
        Me.probability75.TabStop = True
        Me.probability75.UseVisualStyleBackColor = True
        '
        'probability85
        '
        resources.ApplyResources(Me.probability85, "probability85")
        Me.probability85.Name = "probability85"
        Me.probability85.TabStop = True
        Me.probability85.UseVisualStyleBackColor = True
        '
        'probability90
        '
        resources.ApplyResources(Me.probability90, "probability90")
        Me.probability90.Name = "probability90"
        Me.probability90.TabStop = True
        Me.probability90.UseVisualStyleBackColor = True
        '
        'optimizeCalc
        '
        resources.ApplyResources(Me.optimizeCalc, "optimizeCalc")
        Me.TableLayoutPanel1.SetColumnSpan(Me.optimizeCalc, 4)
        Me.optimizeCalc.Name = "optimizeCalc"
        Me.optimizeCalc.UseVisualStyleBackColor = True
        '
        'dgvTRMFields
        '
        resources.ApplyResources(Me.dgvTRMFields, "dgvTRMFields")
        Me.dgvTRMFields.AllowUserToAddRows = False
        Me.dgvTRMFields.AllowUserToDeleteRows = False
        Me.dgvTRMFields.AllowUserToOrderColumns = True
        Me.dgvTRMFields.AllowUserToResizeRows = False
        Me.dgvTRMFields.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvTRMFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvTRMFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FieldName, Me.FieldUsage})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvTRMFields, 3)
        Me.dgvTRMFields.Name = "dgvTRMFields"
        Me.dgvTRMFields.ReadOnly = True
        Me.dgvTRMFields.RowHeadersVisible = False
        Me.TableLayoutPanel1.SetRowSpan(Me.dgvTRMFields, 5)
        '
        'FieldName
        '
        Me.FieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.FieldName.DataPropertyName = "FieldName"
        resources.ApplyResources(Me.FieldName, "FieldName")
        Me.FieldName.Name = "FieldName"
        Me.FieldName.ReadOnly = True
        '
        'FieldUsage
        '
        Me.FieldUsage.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FieldUsage.DataPropertyName = "FieldUsage"
        resources.ApplyResources(Me.FieldUsage, "FieldUsage")
        Me.FieldUsage.Name = "FieldUsage"
        Me.FieldUsage.ReadOnly = True
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 3)
        Me.Label2.Name = "Label2"
        '
        'estimateBudg
        '
        resources.ApplyResources(Me.estimateBudg, "estimateBudg")
        Me.TableLayoutPanel1.SetColumnSpan(Me.estimateBudg, 4)
        Me.estimateBudg.Name = "estimateBudg"
        Me.estimateBudg.UseVisualStyleBackColor = True
        '
        'roundToDays
        '
        resources.ApplyResources(Me.roundToDays, "roundToDays")
        Me.TableLayoutPanel1.SetColumnSpan(Me.roundToDays, 4)
        Me.roundToDays.Name = "roundToDays"
        Me.roundToDays.UseVisualStyleBackColor = True
        '
        'nIter
        '
        resources.ApplyResources(Me.nIter, "nIter")
        Me.nIter.Name = "nIter"
        '
        'riskReserveLabel
        '
        resources.ApplyResources(Me.riskReserveLabel, "riskReserveLabel")
        Me.TableLayoutPanel1.SetColumnSpan(Me.riskReserveLabel, 2)
        Me.riskReserveLabel.Name = "riskReserveLabel"
        '
        'recomendenIterLabel
        '
        resources.ApplyResources(Me.recomendenIterLabel, "recomendenIterLabel")
        Me.TableLayoutPanel1.SetColumnSpan(Me.recomendenIterLabel, 7)
        Me.recomendenIterLabel.Name = "recomendenIterLabel"
        '
        'TRMSettings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TRMSettings"
        Me.ShowIcon = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.probability.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.dgvTRMFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nIterLabel As System.Windows.Forms.Label
    Friend WithEvents useEvents As System.Windows.Forms.CheckBox
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents CnlButton As System.Windows.Forms.Button
    Friend WithEvents riskReserve As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SaveSettingsButton As System.Windows.Forms.Button
    Friend WithEvents reserveTask As System.Windows.Forms.CheckBox
    Friend WithEvents CalcProbabilitiesButton As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents probability As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents probability50 As System.Windows.Forms.RadioButton
    Friend WithEvents probability75 As System.Windows.Forms.RadioButton
    Friend WithEvents probability85 As System.Windows.Forms.RadioButton
    Friend WithEvents probability90 As System.Windows.Forms.RadioButton
    Friend WithEvents dgvTRMFields As System.Windows.Forms.DataGridView
    Friend WithEvents optimizeCalc As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents estimateBudg As System.Windows.Forms.CheckBox
    Friend WithEvents roundToDays As System.Windows.Forms.CheckBox
    Friend WithEvents nIter As System.Windows.Forms.TextBox
    Friend WithEvents riskReserveLabel As System.Windows.Forms.Label
    Friend WithEvents recomendenIterLabel As System.Windows.Forms.Label
    Friend WithEvents FieldName As DataGridViewTextBoxColumn
    Friend WithEvents FieldUsage As DataGridViewTextBoxColumn
End Class
End Namespace
