<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_Grid_Payments_SpreadMode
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_Grid_Payments_SpreadMode))
        Me.Label1_Date = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TextBox1_PayTaskPrefix = New System.Windows.Forms.TextBox()
        Me.cb1_AdvPay = New System.Windows.Forms.CheckBox()
        Me.ComboBox1_Day = New System.Windows.Forms.ComboBox()
        Me.Label2_PayTime = New System.Windows.Forms.Label()
        Me.ComboBox2_Period = New System.Windows.Forms.ComboBox()
        Me.Label1_Description = New System.Windows.Forms.Label()
        Me.Button1_Cancel = New System.Windows.Forms.Button()
        Me.Button1_OK = New System.Windows.Forms.Button()
        Me.Label4_TaskPrefDesc = New System.Windows.Forms.Label()
        Me.gb1AdvSettings = New System.Windows.Forms.GroupBox()
        Me.rb2_CumOnNewPay = New System.Windows.Forms.RadioButton()
        Me.rb1_CumOnLastPay = New System.Windows.Forms.RadioButton()
        Me.lb1Prc = New System.Windows.Forms.Label()
        Me.nd2_WithheldPrc = New System.Windows.Forms.NumericUpDown()
        Me.nd1_AdvPayPercent = New System.Windows.Forms.NumericUpDown()
        Me.cb2_Withheld = New System.Windows.Forms.CheckBox()
        Me.lb2Prc = New System.Windows.Forms.Label()
        Me.gb1AdvSettings.SuspendLayout()
        CType(Me.nd2_WithheldPrc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nd1_AdvPayPercent, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1_Date
        '
        resources.ApplyResources(Me.Label1_Date, "Label1_Date")
        Me.Label1_Date.Name = "Label1_Date"
        Me.ToolTip1.SetToolTip(Me.Label1_Date, resources.GetString("Label1_Date.ToolTip"))
        '
        'TextBox1_PayTaskPrefix
        '
        resources.ApplyResources(Me.TextBox1_PayTaskPrefix, "TextBox1_PayTaskPrefix")
        Me.TextBox1_PayTaskPrefix.Name = "TextBox1_PayTaskPrefix"
        Me.ToolTip1.SetToolTip(Me.TextBox1_PayTaskPrefix, resources.GetString("TextBox1_PayTaskPrefix.ToolTip"))
        '
        'cb1_AdvPay
        '
        resources.ApplyResources(Me.cb1_AdvPay, "cb1_AdvPay")
        Me.cb1_AdvPay.Name = "cb1_AdvPay"
        Me.ToolTip1.SetToolTip(Me.cb1_AdvPay, resources.GetString("cb1_AdvPay.ToolTip"))
        Me.cb1_AdvPay.UseVisualStyleBackColor = True
        '
        'ComboBox1_Day
        '
        Me.ComboBox1_Day.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1_Day.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox1_Day, "ComboBox1_Day")
        Me.ComboBox1_Day.Name = "ComboBox1_Day"
        '
        'Label2_PayTime
        '
        resources.ApplyResources(Me.Label2_PayTime, "Label2_PayTime")
        Me.Label2_PayTime.Name = "Label2_PayTime"
        '
        'ComboBox2_Period
        '
        Me.ComboBox2_Period.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2_Period.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox2_Period, "ComboBox2_Period")
        Me.ComboBox2_Period.Name = "ComboBox2_Period"
        '
        'Label1_Description
        '
        Me.Label1_Description.BackColor = System.Drawing.SystemColors.InactiveBorder
        resources.ApplyResources(Me.Label1_Description, "Label1_Description")
        Me.Label1_Description.Name = "Label1_Description"
        '
        'Button1_Cancel
        '
        Me.Button1_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button1_Cancel, "Button1_Cancel")
        Me.Button1_Cancel.Name = "Button1_Cancel"
        Me.Button1_Cancel.UseVisualStyleBackColor = True
        '
        'Button1_OK
        '
        resources.ApplyResources(Me.Button1_OK, "Button1_OK")
        Me.Button1_OK.Name = "Button1_OK"
        Me.Button1_OK.UseVisualStyleBackColor = True
        '
        'Label4_TaskPrefDesc
        '
        resources.ApplyResources(Me.Label4_TaskPrefDesc, "Label4_TaskPrefDesc")
        Me.Label4_TaskPrefDesc.Name = "Label4_TaskPrefDesc"
        '
        'gb1AdvSettings
        '
        Me.gb1AdvSettings.Controls.Add(Me.rb2_CumOnNewPay)
        Me.gb1AdvSettings.Controls.Add(Me.rb1_CumOnLastPay)
        Me.gb1AdvSettings.Controls.Add(Me.lb2Prc)
        Me.gb1AdvSettings.Controls.Add(Me.lb1Prc)
        Me.gb1AdvSettings.Controls.Add(Me.nd2_WithheldPrc)
        Me.gb1AdvSettings.Controls.Add(Me.nd1_AdvPayPercent)
        Me.gb1AdvSettings.Controls.Add(Me.cb2_Withheld)
        Me.gb1AdvSettings.Controls.Add(Me.cb1_AdvPay)
        resources.ApplyResources(Me.gb1AdvSettings, "gb1AdvSettings")
        Me.gb1AdvSettings.Name = "gb1AdvSettings"
        Me.gb1AdvSettings.TabStop = False
        '
        'rb2_CumOnNewPay
        '
        resources.ApplyResources(Me.rb2_CumOnNewPay, "rb2_CumOnNewPay")
        Me.rb2_CumOnNewPay.Checked = True
        Me.rb2_CumOnNewPay.Name = "rb2_CumOnNewPay"
        Me.rb2_CumOnNewPay.TabStop = True
        Me.rb2_CumOnNewPay.UseVisualStyleBackColor = True
        '
        'rb1_CumOnLastPay
        '
        resources.ApplyResources(Me.rb1_CumOnLastPay, "rb1_CumOnLastPay")
        Me.rb1_CumOnLastPay.Name = "rb1_CumOnLastPay"
        Me.rb1_CumOnLastPay.UseVisualStyleBackColor = True
        '
        'lb1Prc
        '
        resources.ApplyResources(Me.lb1Prc, "lb1Prc")
        Me.lb1Prc.Name = "lb1Prc"
        '
        'nd2_WithheldPrc
        '
        Me.nd2_WithheldPrc.DecimalPlaces = 1
        resources.ApplyResources(Me.nd2_WithheldPrc, "nd2_WithheldPrc")
        Me.nd2_WithheldPrc.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nd2_WithheldPrc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nd2_WithheldPrc.Name = "nd2_WithheldPrc"
        Me.nd2_WithheldPrc.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'nd1_AdvPayPercent
        '
        Me.nd1_AdvPayPercent.DecimalPlaces = 1
        resources.ApplyResources(Me.nd1_AdvPayPercent, "nd1_AdvPayPercent")
        Me.nd1_AdvPayPercent.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nd1_AdvPayPercent.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nd1_AdvPayPercent.Name = "nd1_AdvPayPercent"
        Me.nd1_AdvPayPercent.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'cb2_Withheld
        '
        resources.ApplyResources(Me.cb2_Withheld, "cb2_Withheld")
        Me.cb2_Withheld.Name = "cb2_Withheld"
        Me.cb2_Withheld.UseVisualStyleBackColor = True
        '
        'lb2Prc
        '
        resources.ApplyResources(Me.lb2Prc, "lb2Prc")
        Me.lb2Prc.Name = "lb2Prc"
        '
        'DALREBEX_Grid_Payments_SpreadMode
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button1_Cancel
        Me.Controls.Add(Me.gb1AdvSettings)
        Me.Controls.Add(Me.TextBox1_PayTaskPrefix)
        Me.Controls.Add(Me.Button1_OK)
        Me.Controls.Add(Me.Button1_Cancel)
        Me.Controls.Add(Me.ComboBox2_Period)
        Me.Controls.Add(Me.ComboBox1_Day)
        Me.Controls.Add(Me.Label2_PayTime)
        Me.Controls.Add(Me.Label1_Description)
        Me.Controls.Add(Me.Label4_TaskPrefDesc)
        Me.Controls.Add(Me.Label1_Date)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DALREBEX_Grid_Payments_SpreadMode"
        Me.ShowIcon = False
        Me.gb1AdvSettings.ResumeLayout(False)
        Me.gb1AdvSettings.PerformLayout()
        CType(Me.nd2_WithheldPrc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nd1_AdvPayPercent, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1_Date As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ComboBox1_Day As System.Windows.Forms.ComboBox
    Friend WithEvents Label2_PayTime As System.Windows.Forms.Label
    Friend WithEvents ComboBox2_Period As System.Windows.Forms.ComboBox
    Friend WithEvents Label1_Description As System.Windows.Forms.Label
    Friend WithEvents Button1_Cancel As Button
    Friend WithEvents Button1_OK As Button
    Friend WithEvents TextBox1_PayTaskPrefix As TextBox
    Friend WithEvents Label4_TaskPrefDesc As Label
    Friend WithEvents gb1AdvSettings As GroupBox
    Friend WithEvents nd1_AdvPayPercent As NumericUpDown
    Friend WithEvents cb1_AdvPay As CheckBox
    Friend WithEvents lb1Prc As Label
    Friend WithEvents rb2_CumOnNewPay As RadioButton
    Friend WithEvents rb1_CumOnLastPay As RadioButton
    Friend WithEvents nd2_WithheldPrc As NumericUpDown
    Friend WithEvents cb2_Withheld As CheckBox
    Friend WithEvents lb2Prc As Label
End Class
