<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ManagementRisksControl
    Inherits BaseSettingsControl

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManagementRisksControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label_minDuration = New System.Windows.Forms.Label()
        Me.minDuration = New System.Windows.Forms.TextBox()
        Me.Label_maxDuration = New System.Windows.Forms.Label()
        Me.maxDuration = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label_minDuration, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.minDuration, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_maxDuration, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.maxDuration, 1, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label_minDuration
        '
        resources.ApplyResources(Me.Label_minDuration, "Label_minDuration")
        Me.Label_minDuration.Name = "Label_minDuration"
        '
        'minDuration
        '
        resources.ApplyResources(Me.minDuration, "minDuration")
        Me.minDuration.Name = "minDuration"
        '
        'Label_maxDuration
        '
        resources.ApplyResources(Me.Label_maxDuration, "Label_maxDuration")
        Me.Label_maxDuration.Name = "Label_maxDuration"
        '
        'maxDuration
        '
        resources.ApplyResources(Me.maxDuration, "maxDuration")
        Me.maxDuration.Name = "maxDuration"
        '
        'ManagementRisksControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ManagementRisksControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label_minDuration As Label
    Friend WithEvents minDuration As TextBox
    Friend WithEvents Label_maxDuration As Label
    Friend WithEvents maxDuration As TextBox
End Class
