<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadFromLocalReceiver
    Inherits LoadFromMailer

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

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoadFromLocalReceiver))
        Me.ReceiveBtn = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ReceiveBtn
        '
        resources.ApplyResources(Me.ReceiveBtn, "ReceiveBtn")
        Me.ReceiveBtn.Name = "ReceiveBtn"
        Me.ReceiveBtn.UseVisualStyleBackColor = True
        '
        'LoadFromLocalReceiver
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.ReceiveBtn)
        Me.Name = "LoadFromLocalReceiver"
        Me.Controls.SetChildIndex(Me.ReceiveBtn, 0)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ReceiveBtn As System.Windows.Forms.Button
End Class
