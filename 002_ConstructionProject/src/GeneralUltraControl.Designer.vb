<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralUltraControl
    Inherits BaseSettingsControl

    'Component overrides dispose to clean up the component list.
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

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.  Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeneralUltraControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbShowUltraRibbon = New System.Windows.Forms.CheckBox()
        Me.gbLoadSource = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbFile = New System.Windows.Forms.RadioButton()
        Me.rbDb = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.tbStmFolder = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tbTaskToLoadSmeta = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.bConstructionTemplateSelect = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbConstructionTemplate = New System.Windows.Forms.TextBox()
        Me.cbShowFix = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbPublishPeriod = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cbDontPublishDetailResources = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbLoadSource.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.cbShowUltraRibbon, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gbLoadSource, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cbShowFix, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cbDontPublishDetailResources, 0, 5)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'cbShowUltraRibbon
        '
        resources.ApplyResources(Me.cbShowUltraRibbon, "cbShowUltraRibbon")
        Me.cbShowUltraRibbon.Name = "cbShowUltraRibbon"
        Me.cbShowUltraRibbon.UseVisualStyleBackColor = True
        '
        'gbLoadSource
        '
        resources.ApplyResources(Me.gbLoadSource, "gbLoadSource")
        Me.gbLoadSource.Controls.Add(Me.TableLayoutPanel2)
        Me.gbLoadSource.Name = "gbLoadSource"
        Me.gbLoadSource.TabStop = False
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.rbFile, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.rbDb, 1, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'rbFile
        '
        resources.ApplyResources(Me.rbFile, "rbFile")
        Me.rbFile.Checked = True
        Me.rbFile.Name = "rbFile"
        Me.rbFile.TabStop = True
        Me.rbFile.UseVisualStyleBackColor = True
        '
        'rbDb
        '
        resources.ApplyResources(Me.rbDb, "rbDb")
        Me.rbDb.Name = "rbDb"
        Me.rbDb.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.tbStmFolder)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.tbTaskToLoadSmeta)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.bConstructionTemplateSelect)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.tbConstructionTemplate)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'tbStmFolder
        '
        resources.ApplyResources(Me.tbStmFolder, "tbStmFolder")
        Me.tbStmFolder.Name = "tbStmFolder"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'tbTaskToLoadSmeta
        '
        resources.ApplyResources(Me.tbTaskToLoadSmeta, "tbTaskToLoadSmeta")
        Me.tbTaskToLoadSmeta.Name = "tbTaskToLoadSmeta"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'bConstructionTemplateSelect
        '
        resources.ApplyResources(Me.bConstructionTemplateSelect, "bConstructionTemplateSelect")
        Me.bConstructionTemplateSelect.Name = "bConstructionTemplateSelect"
        Me.bConstructionTemplateSelect.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'tbConstructionTemplate
        '
        resources.ApplyResources(Me.tbConstructionTemplate, "tbConstructionTemplate")
        Me.tbConstructionTemplate.Name = "tbConstructionTemplate"
        '
        'cbShowFix
        '
        resources.ApplyResources(Me.cbShowFix, "cbShowFix")
        Me.cbShowFix.Name = "cbShowFix"
        Me.cbShowFix.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.cbPublishPeriod)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Name = "Label5"
        '
        'cbPublishPeriod
        '
        resources.ApplyResources(Me.cbPublishPeriod, "cbPublishPeriod")
        Me.cbPublishPeriod.FormattingEnabled = True
        Me.cbPublishPeriod.Name = "cbPublishPeriod"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'cbDontPublishDetailResources
        '
        resources.ApplyResources(Me.cbDontPublishDetailResources, "cbDontPublishDetailResources")
        Me.cbDontPublishDetailResources.Name = "cbDontPublishDetailResources"
        Me.cbDontPublishDetailResources.UseVisualStyleBackColor = True
        '
        'GeneralUltraControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Name = "GeneralUltraControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gbLoadSource.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents cbShowUltraRibbon As CheckBox
    Friend WithEvents gbLoadSource As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents rbFile As RadioButton
    Friend WithEvents rbDb As RadioButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Label1 As Label
    Friend WithEvents tbConstructionTemplate As TextBox
    Friend WithEvents bConstructionTemplateSelect As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents tbTaskToLoadSmeta As TextBox
    Friend WithEvents tbStmFolder As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cbShowFix As CheckBox
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents cbPublishPeriod As ComboBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents cbDontPublishDetailResources As CheckBox
End Class
