<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TemplatesStandardFragmentsWorksControl
    Inherits BaseSettingsControl

    'Control overrides dispose to clean up the component list.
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

    'Required by the Control Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Control Designer
    'It can be modified using the Control Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TemplatesStandardFragmentsWorksControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.cfTemplate_MainTab = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.cfWeightKoeff_MainTab = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.needRound = New System.Windows.Forms.CheckBox()
        Me.showClosingWarning = New System.Windows.Forms.CheckBox()
        Me.DefaultTemplateName = New System.Windows.Forms.TextBox()
        Me.cfCostWeightKoeff = New System.Windows.Forms.TextBox()
        Me.woTempl = New System.Windows.Forms.CheckBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.cfTaskType = New System.Windows.Forms.TextBox()
        Me.cfSupervisor = New System.Windows.Forms.TextBox()
        Me.cfResourceGroup = New System.Windows.Forms.TextBox()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.cfGroup = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.cfPosition = New System.Windows.Forms.TextBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.cfTypeConnect = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.cfSrcCost = New System.Windows.Forms.TextBox()
        Me.cfCost = New System.Windows.Forms.TextBox()
        Me.tbTemplateFolder = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label36, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cfTemplate_MainTab, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label37, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cfWeightKoeff_MainTab, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label56, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label67, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label14, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.needRound, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.showClosingWarning, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.DefaultTemplateName, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cfCostWeightKoeff, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.woTempl, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label89, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label102, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label103, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.cfTaskType, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.cfSupervisor, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.cfResourceGroup, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label104, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.cfGroup, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label105, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.cfPosition, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label106, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.cfTypeConnect, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label107, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label15, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.cfSrcCost, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.cfCost, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.tbTemplateFolder, 1, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'cfTemplate_MainTab
        '
        resources.ApplyResources(Me.cfTemplate_MainTab, "cfTemplate_MainTab")
        Me.cfTemplate_MainTab.Name = "cfTemplate_MainTab"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'cfWeightKoeff_MainTab
        '
        resources.ApplyResources(Me.cfWeightKoeff_MainTab, "cfWeightKoeff_MainTab")
        Me.cfWeightKoeff_MainTab.Name = "cfWeightKoeff_MainTab"
        '
        'Label56
        '
        resources.ApplyResources(Me.Label56, "Label56")
        Me.Label56.Name = "Label56"
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'needRound
        '
        resources.ApplyResources(Me.needRound, "needRound")
        Me.needRound.Name = "needRound"
        '
        'showClosingWarning
        '
        resources.ApplyResources(Me.showClosingWarning, "showClosingWarning")
        Me.TableLayoutPanel1.SetColumnSpan(Me.showClosingWarning, 2)
        Me.showClosingWarning.Name = "showClosingWarning"
        Me.showClosingWarning.UseVisualStyleBackColor = True
        '
        'DefaultTemplateName
        '
        resources.ApplyResources(Me.DefaultTemplateName, "DefaultTemplateName")
        Me.DefaultTemplateName.Name = "DefaultTemplateName"
        '
        'cfCostWeightKoeff
        '
        resources.ApplyResources(Me.cfCostWeightKoeff, "cfCostWeightKoeff")
        Me.cfCostWeightKoeff.Name = "cfCostWeightKoeff"
        '
        'woTempl
        '
        resources.ApplyResources(Me.woTempl, "woTempl")
        Me.TableLayoutPanel1.SetColumnSpan(Me.woTempl, 2)
        Me.woTempl.Name = "woTempl"
        Me.woTempl.UseVisualStyleBackColor = True
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.Name = "Label89"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.Name = "Label102"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.Name = "Label103"
        '
        'cfTaskType
        '
        resources.ApplyResources(Me.cfTaskType, "cfTaskType")
        Me.cfTaskType.Name = "cfTaskType"
        '
        'cfSupervisor
        '
        resources.ApplyResources(Me.cfSupervisor, "cfSupervisor")
        Me.cfSupervisor.Name = "cfSupervisor"
        '
        'cfResourceGroup
        '
        resources.ApplyResources(Me.cfResourceGroup, "cfResourceGroup")
        Me.cfResourceGroup.Name = "cfResourceGroup"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.Name = "Label104"
        '
        'cfGroup
        '
        resources.ApplyResources(Me.cfGroup, "cfGroup")
        Me.cfGroup.Name = "cfGroup"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.Name = "Label105"
        '
        'cfPosition
        '
        resources.ApplyResources(Me.cfPosition, "cfPosition")
        Me.cfPosition.Name = "cfPosition"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.Name = "Label106"
        '
        'cfTypeConnect
        '
        resources.ApplyResources(Me.cfTypeConnect, "cfTypeConnect")
        Me.cfTypeConnect.Name = "cfTypeConnect"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.Name = "Label107"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'cfSrcCost
        '
        resources.ApplyResources(Me.cfSrcCost, "cfSrcCost")
        Me.cfSrcCost.Name = "cfSrcCost"
        '
        'cfCost
        '
        resources.ApplyResources(Me.cfCost, "cfCost")
        Me.cfCost.Name = "cfCost"
        '
        'tbTemplateFolder
        '
        resources.ApplyResources(Me.tbTemplateFolder, "tbTemplateFolder")
        Me.tbTemplateFolder.Name = "tbTemplateFolder"
        Me.tbTemplateFolder.ReadOnly = True
        '
        'TemplatesStandardFragmentsWorksControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "TemplatesStandardFragmentsWorksControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label36 As Label
    Friend WithEvents cfTemplate_MainTab As TextBox
    Friend WithEvents Label37 As Label
    Friend WithEvents cfWeightKoeff_MainTab As TextBox
    Friend WithEvents Label56 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents needRound As CheckBox
    Friend WithEvents showClosingWarning As CheckBox
    Friend WithEvents DefaultTemplateName As TextBox
    Friend WithEvents cfCostWeightKoeff As TextBox
    Friend WithEvents woTempl As CheckBox
    Friend WithEvents Label89 As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents cfTaskType As TextBox
    Friend WithEvents cfSupervisor As TextBox
    Friend WithEvents cfResourceGroup As TextBox
    Friend WithEvents Label104 As Label
    Friend WithEvents cfGroup As TextBox
    Friend WithEvents Label105 As Label
    Friend WithEvents cfPosition As TextBox
    Friend WithEvents Label106 As Label
    Friend WithEvents cfTypeConnect As TextBox
    Friend WithEvents Label107 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents cfSrcCost As TextBox
    Friend WithEvents cfCost As TextBox
    Friend WithEvents tbTemplateFolder As TextBox
End Class
