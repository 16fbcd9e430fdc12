<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Class RBMSettingsPanel
    Inherits System.Windows.Forms.UserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rcfRBResKind As System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.rcfRBResKind = New System.Windows.Forms.TextBox()
        Dim Label23 As System.Windows.Forms.Label
        Label23 = New System.Windows.Forms.Label()
        '
        'Label23
        '
        Label23.AutoSize = True
        Label23.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Label23.Location = New System.Drawing.Point(14, 15)
        Label23.Name = "Label23"
        Label23.Size = New System.Drawing.Size(269, 13)
        Label23.TabIndex = 8
        Label23.Text = "Поле для вида ресурса в справочнике нормативов:"
        '
        'rcfRBResKind
        '
        Me.rcfRBResKind.Location = New System.Drawing.Point(289, 13)
        Me.rcfRBResKind.Name = "rcfRBResKind"
        Me.rcfRBResKind.Size = New System.Drawing.Size(100, 20)
        Me.rcfRBResKind.TabIndex = 9
        '
        'RBMSettingsPanel
        '
        Me.Controls.Add(Label23)
        Me.Controls.Add(Me.rcfRBResKind)
    End Sub

End Class
