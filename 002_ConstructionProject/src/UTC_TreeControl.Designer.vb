<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UTC_TreeControl
    Inherits System.Windows.Forms.UserControl

    'UserControl переопределяет метод Dispose для очистки списка компонентов.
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
    Me.utcTreeView = New System.Windows.Forms.TreeView()
    Me.SuspendLayout()
    '
    'utcTreeView
    '
    Me.utcTreeView.Dock = System.Windows.Forms.DockStyle.Fill
    Me.utcTreeView.Location = New System.Drawing.Point(0, 0)
    Me.utcTreeView.Name = "utcTreeView"
    Me.utcTreeView.Size = New System.Drawing.Size(519, 483)
    Me.utcTreeView.TabIndex = 0
    '
    'UTC_TreeControl
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Controls.Add(Me.utcTreeView)
    Me.Name = "UTC_TreeControl"
    Me.Size = New System.Drawing.Size(519, 483)
    Me.ResumeLayout(False)

    End Sub
  Friend WithEvents utcTreeView As System.Windows.Forms.TreeView
End Class
