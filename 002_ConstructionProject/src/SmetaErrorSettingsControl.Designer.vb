<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class SmetaErrorSettingsControl
    Inherits BaseSettingsControl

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

    'Примечание: следующая процедура является обязательной для конструктора форм Windows
    'Для ее изменения используйте конструктор форм Windows.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SmetaErrorSettingsControl))
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.resRepetition_Notify = New System.Windows.Forms.RadioButton
        Me.resRepetition_Consolidate = New System.Windows.Forms.RadioButton
        Me.resRepetition_Ignore = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.negativeVolums_Notify = New System.Windows.Forms.RadioButton
        Me.negativeVolums_Ignore = New System.Windows.Forms.RadioButton
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.cbSilentMode = New System.Windows.Forms.CheckBox
        Me.GroupBox5.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.GroupBox5.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.resRepetition_Notify, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.resRepetition_Consolidate, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.resRepetition_Ignore, 1, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'resRepetition_Notify
        '
        resources.ApplyResources(Me.resRepetition_Notify, "resRepetition_Notify")
        Me.resRepetition_Notify.Name = "resRepetition_Notify"
        Me.resRepetition_Notify.TabStop = True
        Me.resRepetition_Notify.UseVisualStyleBackColor = True
        '
        'resRepetition_Consolidate
        '
        resources.ApplyResources(Me.resRepetition_Consolidate, "resRepetition_Consolidate")
        Me.resRepetition_Consolidate.Name = "resRepetition_Consolidate"
        Me.resRepetition_Consolidate.TabStop = True
        Me.resRepetition_Consolidate.UseVisualStyleBackColor = True
        '
        'resRepetition_Ignore
        '
        resources.ApplyResources(Me.resRepetition_Ignore, "resRepetition_Ignore")
        Me.resRepetition_Ignore.Name = "resRepetition_Ignore"
        Me.resRepetition_Ignore.TabStop = True
        Me.resRepetition_Ignore.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.GroupBox6.Controls.Add(Me.TableLayoutPanel3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.TabStop = False
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.negativeVolums_Notify, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.negativeVolums_Ignore, 1, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'negativeVolums_Notify
        '
        resources.ApplyResources(Me.negativeVolums_Notify, "negativeVolums_Notify")
        Me.negativeVolums_Notify.Name = "negativeVolums_Notify"
        Me.negativeVolums_Notify.TabStop = True
        Me.negativeVolums_Notify.UseVisualStyleBackColor = True
        '
        'negativeVolums_Ignore
        '
        resources.ApplyResources(Me.negativeVolums_Ignore, "negativeVolums_Ignore")
        Me.negativeVolums_Ignore.Name = "negativeVolums_Ignore"
        Me.negativeVolums_Ignore.TabStop = True
        Me.negativeVolums_Ignore.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox6, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox5, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbSilentMode, 0, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'cbSilentMode
        '
        resources.ApplyResources(Me.cbSilentMode, "cbSilentMode")
        Me.cbSilentMode.Name = "cbSilentMode"
        Me.cbSilentMode.UseVisualStyleBackColor = True
        '
        'SmetaErrorSettingsControl
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SmetaErrorSettingsControl"
        Me.GroupBox5.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents resRepetition_Consolidate As System.Windows.Forms.RadioButton
    Friend WithEvents resRepetition_Ignore As System.Windows.Forms.RadioButton
    Friend WithEvents resRepetition_Notify As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents negativeVolums_Ignore As System.Windows.Forms.RadioButton
    Friend WithEvents negativeVolums_Notify As System.Windows.Forms.RadioButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cbSilentMode As System.Windows.Forms.CheckBox

End Class
