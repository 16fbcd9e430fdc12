<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormEditor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormEditor))
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbCode = New System.Windows.Forms.TextBox()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.tbMeasure = New System.Windows.Forms.TextBox()
        Me.bSave = New System.Windows.Forms.Button()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.gbResourceKind = New System.Windows.Forms.GroupBox()
        Me.tlp.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlp
        '
        resources.ApplyResources(Me.tlp, "tlp")
        Me.tlp.Controls.Add(Me.Label1, 0, 0)
        Me.tlp.Controls.Add(Me.Label2, 1, 0)
        Me.tlp.Controls.Add(Me.Label3, 2, 0)
        Me.tlp.Controls.Add(Me.tbCode, 0, 1)
        Me.tlp.Controls.Add(Me.tbName, 1, 1)
        Me.tlp.Controls.Add(Me.tbMeasure, 2, 1)
        Me.tlp.Controls.Add(Me.bSave, 2, 4)
        Me.tlp.Controls.Add(Me.bCancel, 3, 4)
        Me.tlp.Controls.Add(Me.gbResourceKind, 0, 2)
        Me.tlp.Name = "tlp"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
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
        'tbMeasure
        '
        Me.tlp.SetColumnSpan(Me.tbMeasure, 2)
        resources.ApplyResources(Me.tbMeasure, "tbMeasure")
        Me.tbMeasure.Name = "tbMeasure"
        '
        'bSave
        '
        resources.ApplyResources(Me.bSave, "bSave")
        Me.bSave.Name = "bSave"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bCancel, "bCancel")
        Me.bCancel.Name = "bCancel"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'gbResourceKind
        '
        Me.tlp.SetColumnSpan(Me.gbResourceKind, 4)
        resources.ApplyResources(Me.gbResourceKind, "gbResourceKind")
        Me.gbResourceKind.Name = "gbResourceKind"
        Me.gbResourceKind.TabStop = False
        '
        'NormEditor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bCancel
        Me.Controls.Add(Me.tlp)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NormEditor"
        Me.tlp.ResumeLayout(False)
        Me.tlp.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlp As Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As Windows.Forms.Label
    Friend WithEvents Label2 As Windows.Forms.Label
    Friend WithEvents Label3 As Windows.Forms.Label
    Friend WithEvents tbCode As Windows.Forms.TextBox
    Friend WithEvents tbName As Windows.Forms.TextBox
    Friend WithEvents tbMeasure As Windows.Forms.TextBox
    Friend WithEvents bSave As Windows.Forms.Button
    Friend WithEvents bCancel As Windows.Forms.Button
    Friend WithEvents gbResourceKind As Windows.Forms.GroupBox
End Class
