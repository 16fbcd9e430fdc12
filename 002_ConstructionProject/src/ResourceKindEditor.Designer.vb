<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ResourceKindEditor
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ResourceKindEditor))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bSave = New System.Windows.Forms.Button()
        Me.tb = New System.Windows.Forms.TabControl()
        Me.tpResKind = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.tbMeasure = New System.Windows.Forms.TextBox()
        Me.cbType = New System.Windows.Forms.ComboBox()
        Me.tbCode = New System.Windows.Forms.TextBox()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tpRascenka = New System.Windows.Forms.TabPage()
        Me.tcRascenka = New System.Windows.Forms.TabControl()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tb.SuspendLayout()
        Me.tpResKind.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.tpRascenka.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bSave, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tb, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'bCancel
        '
        Me.bCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bCancel, "bCancel")
        Me.bCancel.Name = "bCancel"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bSave
        '
        resources.ApplyResources(Me.bSave, "bSave")
        Me.bSave.Name = "bSave"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'tb
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tb, 3)
        Me.tb.Controls.Add(Me.tpResKind)
        Me.tb.Controls.Add(Me.tpRascenka)
        resources.ApplyResources(Me.tb, "tb")
        Me.tb.Name = "tb"
        Me.tb.SelectedIndex = 0
        '
        'tpResKind
        '
        Me.tpResKind.Controls.Add(Me.TableLayoutPanel2)
        resources.ApplyResources(Me.tpResKind, "tpResKind")
        Me.tpResKind.Name = "tpResKind"
        Me.tpResKind.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.tbMeasure, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.cbType, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.tbCode, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.tbName, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'tbMeasure
        '
        resources.ApplyResources(Me.tbMeasure, "tbMeasure")
        Me.tbMeasure.Name = "tbMeasure"
        '
        'cbType
        '
        resources.ApplyResources(Me.cbType, "cbType")
        Me.cbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbType.FormattingEnabled = True
        Me.cbType.Name = "cbType"
        '
        'tbCode
        '
        resources.ApplyResources(Me.tbCode, "tbCode")
        Me.tbCode.Name = "tbCode"
        '
        'tbName
        '
        resources.ApplyResources(Me.tbName, "tbName")
        Me.tbName.Name = "tbName"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'tpRascenka
        '
        Me.tpRascenka.Controls.Add(Me.tcRascenka)
        resources.ApplyResources(Me.tpRascenka, "tpRascenka")
        Me.tpRascenka.Name = "tpRascenka"
        Me.tpRascenka.UseVisualStyleBackColor = True
        '
        'tcRascenka
        '
        resources.ApplyResources(Me.tcRascenka, "tcRascenka")
        Me.tcRascenka.Name = "tcRascenka"
        Me.tcRascenka.SelectedIndex = 0
        '
        'ResourceKindEditor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bCancel
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ResourceKindEditor"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.tb.ResumeLayout(False)
        Me.tpResKind.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.tpRascenka.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents tbCode As TextBox
    Friend WithEvents cbType As ComboBox
    Friend WithEvents tbName As TextBox
    Friend WithEvents tbMeasure As TextBox
    Friend WithEvents bCancel As Button
    Friend WithEvents bSave As Button
    Friend WithEvents tb As TabControl
    Friend WithEvents tpResKind As TabPage
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel

    Friend WithEvents tpRascenka As TabPage
    Friend WithEvents tcRascenka As TabControl
End Class
