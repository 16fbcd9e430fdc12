<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_CreatingLocResMT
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_CreatingLocResMT))
        Me.Label1_Name = New System.Windows.Forms.Label()
        Me.TextBox1_LocResMT = New System.Windows.Forms.TextBox()
        Me.Button1_CreateRes = New System.Windows.Forms.Button()
        Me.Button2_Close = New System.Windows.Forms.Button()
        Me.Label3_Info = New System.Windows.Forms.Label()
        Me.Label3_Measure = New System.Windows.Forms.Label()
        Me.ComboBox1_Measure = New System.Windows.Forms.ComboBox()
        Me.ComboBox2_Group = New System.Windows.Forms.ComboBox()
        Me.Label4_Group = New System.Windows.Forms.Label()
        Me.CheckBox1_Generic = New System.Windows.Forms.CheckBox()
        Me.ToolTip1_ResMT = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1_Name
        '
        resources.ApplyResources(Me.Label1_Name, "Label1_Name")
        Me.Label1_Name.Name = "Label1_Name"
        '
        'TextBox1_LocResMT
        '
        resources.ApplyResources(Me.TextBox1_LocResMT, "TextBox1_LocResMT")
        Me.TextBox1_LocResMT.Name = "TextBox1_LocResMT"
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
        'Label3_Measure
        '
        resources.ApplyResources(Me.Label3_Measure, "Label3_Measure")
        Me.Label3_Measure.Name = "Label3_Measure"
        '
        'ComboBox1_Measure
        '
        Me.ComboBox1_Measure.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox1_Measure, "ComboBox1_Measure")
        Me.ComboBox1_Measure.Name = "ComboBox1_Measure"
        Me.ComboBox1_Measure.Sorted = True
        Me.ToolTip1_ResMT.SetToolTip(Me.ComboBox1_Measure, resources.GetString("ComboBox1_Measure.ToolTip"))
        '
        'ComboBox2_Group
        '
        Me.ComboBox2_Group.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox2_Group, "ComboBox2_Group")
        Me.ComboBox2_Group.Name = "ComboBox2_Group"
        Me.ToolTip1_ResMT.SetToolTip(Me.ComboBox2_Group, resources.GetString("ComboBox2_Group.ToolTip"))
        '
        'Label4_Group
        '
        resources.ApplyResources(Me.Label4_Group, "Label4_Group")
        Me.Label4_Group.Name = "Label4_Group"
        '
        'CheckBox1_Generic
        '
        resources.ApplyResources(Me.CheckBox1_Generic, "CheckBox1_Generic")
        Me.CheckBox1_Generic.Name = "CheckBox1_Generic"
        Me.CheckBox1_Generic.Tag = ""
        Me.ToolTip1_ResMT.SetToolTip(Me.CheckBox1_Generic, resources.GetString("CheckBox1_Generic.ToolTip"))
        Me.CheckBox1_Generic.UseVisualStyleBackColor = True
        '
        'DALREBEX_CreatingLocResMT
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button2_Close
        Me.Controls.Add(Me.CheckBox1_Generic)
        Me.Controls.Add(Me.ComboBox2_Group)
        Me.Controls.Add(Me.ComboBox1_Measure)
        Me.Controls.Add(Me.Button2_Close)
        Me.Controls.Add(Me.Button1_CreateRes)
        Me.Controls.Add(Me.TextBox1_LocResMT)
        Me.Controls.Add(Me.Label3_Info)
        Me.Controls.Add(Me.Label4_Group)
        Me.Controls.Add(Me.Label3_Measure)
        Me.Controls.Add(Me.Label1_Name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DALREBEX_CreatingLocResMT"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1_Name As System.Windows.Forms.Label
    Friend WithEvents TextBox1_LocResMT As System.Windows.Forms.TextBox
    Friend WithEvents Button1_CreateRes As System.Windows.Forms.Button
    Friend WithEvents Button2_Close As System.Windows.Forms.Button
    Friend WithEvents Label3_Info As System.Windows.Forms.Label
    Friend WithEvents Label3_Measure As System.Windows.Forms.Label
    Friend WithEvents ComboBox1_Measure As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2_Group As ComboBox
    Friend WithEvents Label4_Group As Label
    Friend WithEvents ToolTip1_ResMT As ToolTip
    Friend WithEvents CheckBox1_Generic As CheckBox
End Class
