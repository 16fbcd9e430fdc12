<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetResourceMaterialLabel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetResourceMaterialLabel))
        Me.Button1_OK = New System.Windows.Forms.Button()
        Me.Button2_Cancel = New System.Windows.Forms.Button()
        Me.ListView1_MatLabels = New System.Windows.Forms.ListView()
        Me.TextBox1_NewML = New System.Windows.Forms.TextBox()
        Me.Button2_AddNew = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1_OK
        '
        resources.ApplyResources(Me.Button1_OK, "Button1_OK")
        Me.Button1_OK.Name = "Button1_OK"
        Me.Button1_OK.UseVisualStyleBackColor = True
        '
        'Button2_Cancel
        '
        Me.Button2_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button2_Cancel, "Button2_Cancel")
        Me.Button2_Cancel.Name = "Button2_Cancel"
        Me.Button2_Cancel.UseVisualStyleBackColor = True
        '
        'ListView1_MatLabels
        '
        Me.ListView1_MatLabels.HideSelection = False
        Me.ListView1_MatLabels.HoverSelection = True
        resources.ApplyResources(Me.ListView1_MatLabels, "ListView1_MatLabels")
        Me.ListView1_MatLabels.MultiSelect = False
        Me.ListView1_MatLabels.Name = "ListView1_MatLabels"
        Me.ListView1_MatLabels.UseCompatibleStateImageBehavior = False
        '
        'TextBox1_NewML
        '
        resources.ApplyResources(Me.TextBox1_NewML, "TextBox1_NewML")
        Me.TextBox1_NewML.Name = "TextBox1_NewML"
        '
        'Button2_AddNew
        '
        resources.ApplyResources(Me.Button2_AddNew, "Button2_AddNew")
        Me.Button2_AddNew.Name = "Button2_AddNew"
        Me.Button2_AddNew.UseVisualStyleBackColor = True
        '
        'SetResourceMaterialLabel
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button2_Cancel
        Me.Controls.Add(Me.Button2_AddNew)
        Me.Controls.Add(Me.TextBox1_NewML)
        Me.Controls.Add(Me.ListView1_MatLabels)
        Me.Controls.Add(Me.Button2_Cancel)
        Me.Controls.Add(Me.Button1_OK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetResourceMaterialLabel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1_OK As Button
    Friend WithEvents Button2_Cancel As Button
    Friend WithEvents ListView1_MatLabels As ListView
    Friend WithEvents TextBox1_NewML As TextBox
    Friend WithEvents Button2_AddNew As Button
End Class
