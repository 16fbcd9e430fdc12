<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TemplateSelectedControl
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TemplateSelectedControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tplControl = New ConstructionProject.TemplateControl()
        Me.tbDescription = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbApplay = New System.Windows.Forms.ToolStripButton()
        Me.tsbCansel = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbRemove = New System.Windows.Forms.ToolStripButton()
        Me.tsbChange = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.tplControl, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbDescription, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'tplControl
        '
        resources.ApplyResources(Me.tplControl, "tplControl")
        Me.tplControl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tplControl.Name = "tplControl"
        '
        'tbDescription
        '
        resources.ApplyResources(Me.tbDescription, "tbDescription")
        Me.tbDescription.Name = "tbDescription"
        Me.tbDescription.ReadOnly = True
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbApplay, Me.tsbCansel, Me.ToolStripSeparator1, Me.tsbRemove, Me.tsbChange})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbApplay
        '
        resources.ApplyResources(Me.tsbApplay, "tsbApplay")
        Me.tsbApplay.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbApplay.Name = "tsbApplay"
        '
        'tsbCansel
        '
        resources.ApplyResources(Me.tsbCansel, "tsbCansel")
        Me.tsbCansel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCansel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCansel.Name = "tsbCansel"
        '
        'ToolStripSeparator1
        '
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'tsbRemove
        '
        resources.ApplyResources(Me.tsbRemove, "tsbRemove")
        Me.tsbRemove.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRemove.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRemove.Name = "tsbRemove"
        '
        'tsbChange
        '
        resources.ApplyResources(Me.tsbChange, "tsbChange")
        Me.tsbChange.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbChange.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbChange.Name = "tsbChange"
        '
        'TemplateSelectedControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TemplateSelectedControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbApplay As ToolStripButton
    Friend WithEvents tsbRemove As ToolStripButton
    Friend WithEvents tsbChange As ToolStripButton
    Friend WithEvents tsbCansel As ToolStripButton
    Friend WithEvents tbDescription As TextBox
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents tplControl As TemplateControl
End Class
