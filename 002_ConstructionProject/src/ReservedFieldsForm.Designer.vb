<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservedFieldsForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReservedFieldsForm))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ReservedFieldsControl1 = New ConstructionProject.ReservedFieldsControl()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ReservedFieldsControl2 = New ConstructionProject.ReservedFieldsControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ReservedFieldsControl3 = New ConstructionProject.ReservedFieldsControl()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lbInfo = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout
        Me.TabPage1.SuspendLayout
        Me.TabPage2.SuspendLayout
        Me.TabPage3.SuspendLayout
        Me.TableLayoutPanel1.SuspendLayout
        Me.SuspendLayout
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ReservedFieldsControl1)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = true
        '
        'ReservedFieldsControl1
        '
        resources.ApplyResources(Me.ReservedFieldsControl1, "ReservedFieldsControl1")
        Me.ReservedFieldsControl1.Name = "ReservedFieldsControl1"
        Me.ReservedFieldsControl1.ObjType = ConstructionProject.ReservedFields.FieldObjType.Task
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ReservedFieldsControl2)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = true
        '
        'ReservedFieldsControl2
        '
        resources.ApplyResources(Me.ReservedFieldsControl2, "ReservedFieldsControl2")
        Me.ReservedFieldsControl2.Name = "ReservedFieldsControl2"
        Me.ReservedFieldsControl2.ObjType = ConstructionProject.ReservedFields.FieldObjType.Assn
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.ReservedFieldsControl3)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = true
        '
        'ReservedFieldsControl3
        '
        resources.ApplyResources(Me.ReservedFieldsControl3, "ReservedFieldsControl3")
        Me.ReservedFieldsControl3.Name = "ReservedFieldsControl3"
        Me.ReservedFieldsControl3.ObjType = ConstructionProject.ReservedFields.FieldObjType.Res
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lbInfo, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'lbInfo
        '
        resources.ApplyResources(Me.lbInfo, "lbInfo")
        Me.lbInfo.ForeColor = System.Drawing.Color.Maroon
        Me.lbInfo.Name = "lbInfo"
        '
        'ReservedFieldsForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ReservedFieldsForm"
        Me.ShowInTaskbar = false
        Me.TabControl1.ResumeLayout(false)
        Me.TabPage1.ResumeLayout(false)
        Me.TabPage2.ResumeLayout(false)
        Me.TabPage3.ResumeLayout(false)
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.TableLayoutPanel1.PerformLayout
        Me.ResumeLayout(false)

End Sub

    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents ReservedFieldsControl1 As ReservedFieldsControl
    Friend WithEvents ReservedFieldsControl2 As ReservedFieldsControl
    Friend WithEvents ReservedFieldsControl3 As ReservedFieldsControl
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents lbInfo As Label
End Class
