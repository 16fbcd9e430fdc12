<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_CreatingEntResSC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_CreatingEntResSC))
        Me.Label1_Name = New System.Windows.Forms.Label()
        Me.TextBox1_Subcontractor = New System.Windows.Forms.TextBox()
        Me.TreeView1_RBS = New System.Windows.Forms.TreeView()
        Me.Label2_RBS = New System.Windows.Forms.Label()
        Me.Button1_CreateRes = New System.Windows.Forms.Button()
        Me.Button2_Close = New System.Windows.Forms.Button()
        Me.Label3_Info = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1_Name
        '
        resources.ApplyResources(Me.Label1_Name, "Label1_Name")
        Me.Label1_Name.Name = "Label1_Name"
        '
        'TextBox1_Subcontractor
        '
        resources.ApplyResources(Me.TextBox1_Subcontractor, "TextBox1_Subcontractor")
        Me.TextBox1_Subcontractor.Name = "TextBox1_Subcontractor"
        '
        'TreeView1_RBS
        '
        resources.ApplyResources(Me.TreeView1_RBS, "TreeView1_RBS")
        Me.TreeView1_RBS.Name = "TreeView1_RBS"
        Me.TreeView1_RBS.ShowNodeToolTips = True
        '
        'Label2_RBS
        '
        resources.ApplyResources(Me.Label2_RBS, "Label2_RBS")
        Me.Label2_RBS.Name = "Label2_RBS"
        '
        'Button1_CreateRes
        '
        resources.ApplyResources(Me.Button1_CreateRes, "Button1_CreateRes")
        Me.Button1_CreateRes.Name = "Button1_CreateRes"
        Me.Button1_CreateRes.UseVisualStyleBackColor = True
        '
        'Button2_Close
        '
        Me.Button2_Close.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button2_Close, "Button2_Close")
        Me.Button2_Close.Name = "Button2_Close"
        Me.Button2_Close.UseVisualStyleBackColor = True
        '
        'Label3_Info
        '
        resources.ApplyResources(Me.Label3_Info, "Label3_Info")
        Me.Label3_Info.ForeColor = System.Drawing.Color.Red
        Me.Label3_Info.Name = "Label3_Info"
        '
        'DALREBEX_CreatingEntResSC
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2_Close
        Me.Controls.Add(Me.Button2_Close)
        Me.Controls.Add(Me.Button1_CreateRes)
        Me.Controls.Add(Me.TreeView1_RBS)
        Me.Controls.Add(Me.TextBox1_Subcontractor)
        Me.Controls.Add(Me.Label2_RBS)
        Me.Controls.Add(Me.Label3_Info)
        Me.Controls.Add(Me.Label1_Name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Name = "DALREBEX_CreatingEntResSC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1_Name As Label
    Friend WithEvents TextBox1_Subcontractor As TextBox
    Friend WithEvents TreeView1_RBS As TreeView
    Friend WithEvents Label2_RBS As Label
    Friend WithEvents Button1_CreateRes As Button
    Friend WithEvents Button2_Close As Button
    Friend WithEvents Label3_Info As Label
End Class
