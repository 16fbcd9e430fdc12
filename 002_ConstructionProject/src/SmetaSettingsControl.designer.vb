<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SmetaSettingsControl
    Inherits ConstructionProject.BaseSettingsControl

    'Control overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: the Windows Form Designer requires the following procedure
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SmetaSettingsControl))
        Me.resLoadMode_LoadAll = New System.Windows.Forms.RadioButton()
        Me.resLoadMode_ByGroups = New System.Windows.Forms.RadioButton()
        Me.resLoadMode_NotLoad = New System.Windows.Forms.RadioButton()
        Me.separateDrivers = New System.Windows.Forms.CheckBox()
        Me.createUnaccountedNorm = New System.Windows.Forms.CheckBox()
        Me.createOthersNorm = New System.Windows.Forms.CheckBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.Label_cfWorkVolMeasure = New System.Windows.Forms.Label()
        Me.assignWorkVolumResource = New System.Windows.Forms.CheckBox()
        Me.showTEToolBar = New System.Windows.Forms.CheckBox()
        Me.optimizeMeasure = New System.Windows.Forms.CheckBox()
        Me.replaceSymbol = New System.Windows.Forms.TextBox()
        Me.cfWorkVolMeasure = New System.Windows.Forms.TextBox()
        Me.cb_FastLoad = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbReversalPositionsBehavior = New System.Windows.Forms.ComboBox()
        Me.cbByChapters = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbKZcalc = New System.Windows.Forms.CheckBox()
        Dim GroupBox7 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim Label_replaceSymbol As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim GroupBox1 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim GroupBox2 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        Dim GroupBox3 As System.Windows.Forms.GroupBox = New System.Windows.Forms.GroupBox()
        GroupBox7.SuspendLayout()
        GroupBox1.SuspendLayout()
        GroupBox2.SuspendLayout()
        GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox7
        '
        GroupBox7.Controls.Add(Me.resLoadMode_LoadAll)
        GroupBox7.Controls.Add(Me.resLoadMode_ByGroups)
        GroupBox7.Controls.Add(Me.resLoadMode_NotLoad)
        resources.ApplyResources(GroupBox7, "GroupBox7")
        GroupBox7.Name = "GroupBox7"
        GroupBox7.TabStop = False
        '
        'resLoadMode_LoadAll
        '
        resources.ApplyResources(Me.resLoadMode_LoadAll, "resLoadMode_LoadAll")
        Me.resLoadMode_LoadAll.Name = "resLoadMode_LoadAll"
        Me.resLoadMode_LoadAll.TabStop = True
        Me.resLoadMode_LoadAll.UseVisualStyleBackColor = True
        '
        'resLoadMode_ByGroups
        '
        resources.ApplyResources(Me.resLoadMode_ByGroups, "resLoadMode_ByGroups")
        Me.resLoadMode_ByGroups.Name = "resLoadMode_ByGroups"
        Me.resLoadMode_ByGroups.TabStop = True
        Me.resLoadMode_ByGroups.UseVisualStyleBackColor = True
        '
        'resLoadMode_NotLoad
        '
        resources.ApplyResources(Me.resLoadMode_NotLoad, "resLoadMode_NotLoad")
        Me.resLoadMode_NotLoad.Name = "resLoadMode_NotLoad"
        Me.resLoadMode_NotLoad.TabStop = True
        Me.resLoadMode_NotLoad.UseVisualStyleBackColor = True
        '
        'Label_replaceSymbol
        '
        resources.ApplyResources(Label_replaceSymbol, "Label_replaceSymbol")
        Label_replaceSymbol.Name = "Label_replaceSymbol"
        '
        'GroupBox1
        '
        GroupBox1.Controls.Add(Me.separateDrivers)
        GroupBox1.Controls.Add(Me.createUnaccountedNorm)
        GroupBox1.Controls.Add(Me.createOthersNorm)
        resources.ApplyResources(GroupBox1, "GroupBox1")
        GroupBox1.Name = "GroupBox1"
        GroupBox1.TabStop = False
        '
        'separateDrivers
        '
        resources.ApplyResources(Me.separateDrivers, "separateDrivers")
        Me.separateDrivers.Name = "separateDrivers"
        Me.separateDrivers.UseVisualStyleBackColor = True
        '
        'createUnaccountedNorm
        '
        resources.ApplyResources(Me.createUnaccountedNorm, "createUnaccountedNorm")
        Me.createUnaccountedNorm.Name = "createUnaccountedNorm"
        Me.createUnaccountedNorm.UseVisualStyleBackColor = True
        '
        'createOthersNorm
        '
        resources.ApplyResources(Me.createOthersNorm, "createOthersNorm")
        Me.createOthersNorm.Name = "createOthersNorm"
        Me.createOthersNorm.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        GroupBox2.Controls.Add(Me.RadioButton1)
        GroupBox2.Controls.Add(Me.RadioButton2)
        GroupBox2.Controls.Add(Me.RadioButton3)
        resources.ApplyResources(GroupBox2, "GroupBox2")
        GroupBox2.Name = "GroupBox2"
        GroupBox2.TabStop = False
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        GroupBox3.Controls.Add(Me.CheckBox3)
        GroupBox3.Controls.Add(Me.CheckBox4)
        GroupBox3.Controls.Add(Me.CheckBox5)
        resources.ApplyResources(GroupBox3, "GroupBox3")
        GroupBox3.Name = "GroupBox3"
        GroupBox3.TabStop = False
        '
        'CheckBox3
        '
        resources.ApplyResources(Me.CheckBox3, "CheckBox3")
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        resources.ApplyResources(Me.CheckBox4, "CheckBox4")
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox5
        '
        resources.ApplyResources(Me.CheckBox5, "CheckBox5")
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.UseVisualStyleBackColor = True
        '
        'Label_cfWorkVolMeasure
        '
        resources.ApplyResources(Me.Label_cfWorkVolMeasure, "Label_cfWorkVolMeasure")
        Me.Label_cfWorkVolMeasure.Name = "Label_cfWorkVolMeasure"
        '
        'assignWorkVolumResource
        '
        resources.ApplyResources(Me.assignWorkVolumResource, "assignWorkVolumResource")
        Me.assignWorkVolumResource.Name = "assignWorkVolumResource"
        Me.assignWorkVolumResource.UseVisualStyleBackColor = True
        '
        'showTEToolBar
        '
        resources.ApplyResources(Me.showTEToolBar, "showTEToolBar")
        Me.TableLayoutPanel1.SetColumnSpan(Me.showTEToolBar, 2)
        Me.showTEToolBar.Name = "showTEToolBar"
        Me.showTEToolBar.UseVisualStyleBackColor = True
        '
        'optimizeMeasure
        '
        resources.ApplyResources(Me.optimizeMeasure, "optimizeMeasure")
        Me.optimizeMeasure.Name = "optimizeMeasure"
        Me.optimizeMeasure.UseVisualStyleBackColor = True
        '
        'replaceSymbol
        '
        resources.ApplyResources(Me.replaceSymbol, "replaceSymbol")
        Me.replaceSymbol.Name = "replaceSymbol"
        '
        'cfWorkVolMeasure
        '
        resources.ApplyResources(Me.cfWorkVolMeasure, "cfWorkVolMeasure")
        Me.cfWorkVolMeasure.Name = "cfWorkVolMeasure"
        '
        'cb_FastLoad
        '
        resources.ApplyResources(Me.cb_FastLoad, "cb_FastLoad")
        Me.cb_FastLoad.Name = "cb_FastLoad"
        Me.cb_FastLoad.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.TextBox1.Name = "TextBox1"
        '
        'CheckBox1
        '
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(GroupBox3)
        Me.TabPage1.Controls.Add(Me.Label_cfWorkVolMeasure)
        Me.TabPage1.Controls.Add(Me.cfWorkVolMeasure)
        Me.TabPage1.Controls.Add(GroupBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Controls.Add(GroupBox1)
        Me.TabPage1.Controls.Add(Me.optimizeMeasure)
        Me.TabPage1.Controls.Add(Me.CheckBox2)
        Me.TabPage1.Controls.Add(Me.CheckBox1)
        Me.TabPage1.Controls.Add(GroupBox7)
        Me.TabPage1.Controls.Add(Me.assignWorkVolumResource)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'cbReversalPositionsBehavior
        '
        resources.ApplyResources(Me.cbReversalPositionsBehavior, "cbReversalPositionsBehavior")
        Me.cbReversalPositionsBehavior.FormattingEnabled = True
        Me.cbReversalPositionsBehavior.Name = "cbReversalPositionsBehavior"
        '
        'cbByChapters
        '
        resources.ApplyResources(Me.cbByChapters, "cbByChapters")
        Me.cbByChapters.Name = "cbByChapters"
        Me.cbByChapters.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.showTEToolBar, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControl1, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cb_FastLoad, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbReversalPositionsBehavior, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Label_replaceSymbol, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.replaceSymbol, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cbByChapters, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.cbKZcalc, 0, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'cbKZcalc
        '
        resources.ApplyResources(Me.cbKZcalc, "cbKZcalc")
        Me.cbKZcalc.Name = "cbKZcalc"
        Me.cbKZcalc.UseVisualStyleBackColor = True
        '
        'SmetaSettingsControl
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SmetaSettingsControl"
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents resLoadMode_LoadAll As RadioButton
    Friend WithEvents resLoadMode_ByGroups As RadioButton
    Friend WithEvents resLoadMode_NotLoad As RadioButton
    Friend WithEvents assignWorkVolumResource As CheckBox
    Friend WithEvents showTEToolBar As CheckBox
    Friend WithEvents optimizeMeasure As CheckBox
    Friend WithEvents replaceSymbol As TextBox
    Friend WithEvents cfWorkVolMeasure As TextBox
    Friend WithEvents createUnaccountedNorm As CheckBox
    Friend WithEvents createOthersNorm As CheckBox
    Friend WithEvents separateDrivers As CheckBox
    Friend WithEvents cb_FastLoad As CheckBox
    Friend WithEvents Label_cfWorkVolMeasure As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox5 As CheckBox
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents Label3 As Label
    Friend WithEvents cbReversalPositionsBehavior As ComboBox
    Friend WithEvents cbByChapters As CheckBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents cbKZcalc As CheckBox
End Class
