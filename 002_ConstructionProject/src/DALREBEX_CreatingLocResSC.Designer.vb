<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_CreatingLocResSC
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_CreatingLocResSC))
        Me.Label1_Name = New System.Windows.Forms.Label()
        Me.TextBox1_LocResSC = New System.Windows.Forms.TextBox()
        Me.Button1_CreateResSC = New System.Windows.Forms.Button()
        Me.Button2_Close = New System.Windows.Forms.Button()
        Me.Label3_Info = New System.Windows.Forms.Label()
        Me.ComboBox2_Group = New System.Windows.Forms.ComboBox()
        Me.Label4_Group = New System.Windows.Forms.Label()
        Me.CheckBox1_Generic = New System.Windows.Forms.CheckBox()
        Me.ToolTip1_ResSC = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label1_Name
        '
        resources.ApplyResources(Me.Label1_Name, "Label1_Name")
        Me.Label1_Name.Name = "Label1_Name"
        '
        'TextBox1_LocResSC
        '
        resources.ApplyResources(Me.TextBox1_LocResSC, "TextBox1_LocResSC")
        Me.TextBox1_LocResSC.Name = "TextBox1_LocResSC"
        Me.ToolTip1_ResSC.SetToolTip(Me.TextBox1_LocResSC, resources.GetString("TextBox1_LocResSC.ToolTip"))
        '
        'Button1_CreateResSC
        '
        resources.ApplyResources(Me.Button1_CreateResSC, "Button1_CreateResSC")
        Me.Button1_CreateResSC.Name = "Button1_CreateResSC"
        Me.Button1_CreateResSC.UseVisualStyleBackColor = True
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
        'ComboBox2_Group
        '
        Me.ComboBox2_Group.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox2_Group, "ComboBox2_Group")
        Me.ComboBox2_Group.Name = "ComboBox2_Group"
        Me.ToolTip1_ResSC.SetToolTip(Me.ComboBox2_Group, resources.GetString("ComboBox2_Group.ToolTip"))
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
        Me.ToolTip1_ResSC.SetToolTip(Me.CheckBox1_Generic, resources.GetString("CheckBox1_Generic.ToolTip"))
        Me.CheckBox1_Generic.UseVisualStyleBackColor = True
        '
        'DALREBEX_CreatingLocResSC
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.CancelButton = Me.Button2_Close
        Me.Controls.Add(Me.CheckBox1_Generic)
        Me.Controls.Add(Me.ComboBox2_Group)
        Me.Controls.Add(Me.Button2_Close)
        Me.Controls.Add(Me.Button1_CreateResSC)
        Me.Controls.Add(Me.TextBox1_LocResSC)
        Me.Controls.Add(Me.Label3_Info)
        Me.Controls.Add(Me.Label4_Group)
        Me.Controls.Add(Me.Label1_Name)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DALREBEX_CreatingLocResSC"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1_Name As Label
    Friend WithEvents TextBox1_LocResSC As TextBox
    Friend WithEvents Button1_CreateResSC As Button
    Friend WithEvents Button2_Close As Button
    Friend WithEvents Label3_Info As Label
    Friend WithEvents ComboBox2_Group As ComboBox
    Friend WithEvents Label4_Group As Label
    Friend WithEvents ToolTip1_ResSC As ToolTip
    Friend WithEvents CheckBox1_Generic As CheckBox
End Class
