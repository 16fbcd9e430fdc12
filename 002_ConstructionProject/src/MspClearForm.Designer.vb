<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MspClearForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MspClearForm))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.bt_Cancel = New System.Windows.Forms.Button()
        Me.bClear = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rbByTObjects = New System.Windows.Forms.RadioButton()
        Me.rbByDataSet = New System.Windows.Forms.RadioButton()
        Me.rbByProjects = New System.Windows.Forms.RadioButton()
        Me.lMsg = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lMsg, 0, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.bt_Cancel)
        Me.Panel1.Controls.Add(Me.bClear)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'bt_Cancel
        '
        Me.bt_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bt_Cancel, "bt_Cancel")
        Me.bt_Cancel.FlatAppearance.BorderSize = 0
        Me.bt_Cancel.Image = My.Resources.Resources.Exit2
        Me.bt_Cancel.Name = "bt_Cancel"
        Me.bt_Cancel.UseVisualStyleBackColor = True
        '
        'bClear
        '
        resources.ApplyResources(Me.bClear, "bClear")
        Me.bClear.FlatAppearance.BorderSize = 0
        Me.bClear.Image = My.Resources.Resources._erase
        Me.bClear.Name = "bClear"
        Me.bClear.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbByTObjects)
        Me.GroupBox1.Controls.Add(Me.rbByDataSet)
        Me.GroupBox1.Controls.Add(Me.rbByProjects)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'rbByTObjects
        '
        resources.ApplyResources(Me.rbByTObjects, "rbByTObjects")
        Me.rbByTObjects.Name = "rbByTObjects"
        Me.rbByTObjects.TabStop = True
        Me.rbByTObjects.UseVisualStyleBackColor = True
        '
        'rbByDataSet
        '
        resources.ApplyResources(Me.rbByDataSet, "rbByDataSet")
        Me.rbByDataSet.Name = "rbByDataSet"
        Me.rbByDataSet.TabStop = True
        Me.rbByDataSet.UseVisualStyleBackColor = True
        '
        'rbByProjects
        '
        resources.ApplyResources(Me.rbByProjects, "rbByProjects")
        Me.rbByProjects.Name = "rbByProjects"
        Me.rbByProjects.TabStop = True
        Me.rbByProjects.UseVisualStyleBackColor = True
        '
        'lMsg
        '
        resources.ApplyResources(Me.lMsg, "lMsg")
        Me.lMsg.Name = "lMsg"
        '
        'MspClearForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bt_Cancel
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MspClearForm"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents rbByDataSet As RadioButton
    Friend WithEvents rbByProjects As RadioButton
    Friend WithEvents Panel1 As Panel
    Friend WithEvents bClear As Button
    Friend WithEvents rbByTObjects As RadioButton
    Friend WithEvents lMsg As Label
    Friend WithEvents bt_Cancel As Button
End Class
