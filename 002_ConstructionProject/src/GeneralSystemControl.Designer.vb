<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralSystemControl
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

    ' NOTE: The following procedure is required by the Component Designer
    ' It can be modified using the Component Designer.  Do not modify it
    ' using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeneralSystemControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.LogsPath = New System.Windows.Forms.TextBox()
        Me.cb_TPLogs = New System.Windows.Forms.CheckBox()
        Me.selectLogsPathButton = New System.Windows.Forms.Button()
        Me.cbUseEpPlusReport = New System.Windows.Forms.CheckBox()
        Me.btnClearRegistry = New System.Windows.Forms.Button()
        Me.cb_DetailedLog = New System.Windows.Forms.CheckBox()
        Me.btTest = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label71, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.LogsPath, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cb_TPLogs, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.selectLogsPathButton, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbUseEpPlusReport, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.btnClearRegistry, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cb_DetailedLog, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.btTest, 2, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'LogsPath
        '
        resources.ApplyResources(Me.LogsPath, "LogsPath")
        Me.LogsPath.Name = "LogsPath"
        '
        'cb_TPLogs
        '
        resources.ApplyResources(Me.cb_TPLogs, "cb_TPLogs")
        Me.cb_TPLogs.Name = "cb_TPLogs"
        Me.cb_TPLogs.UseVisualStyleBackColor = True
        '
        'selectLogsPathButton
        '
        resources.ApplyResources(Me.selectLogsPathButton, "selectLogsPathButton")
        Me.selectLogsPathButton.Name = "selectLogsPathButton"
        Me.selectLogsPathButton.UseVisualStyleBackColor = True
        '
        'cbUseEpPlusReport
        '
        resources.ApplyResources(Me.cbUseEpPlusReport, "cbUseEpPlusReport")
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbUseEpPlusReport, 2)
        Me.cbUseEpPlusReport.Name = "cbUseEpPlusReport"
        Me.cbUseEpPlusReport.UseVisualStyleBackColor = True
        '
        'btnClearRegistry
        '
        resources.ApplyResources(Me.btnClearRegistry, "btnClearRegistry")
        Me.btnClearRegistry.Image = My.Resources.Resources.delete_16
        Me.btnClearRegistry.Name = "btnClearRegistry"
        Me.btnClearRegistry.UseVisualStyleBackColor = True
        '
        'cb_DetailedLog
        '
        resources.ApplyResources(Me.cb_DetailedLog, "cb_DetailedLog")
        Me.cb_DetailedLog.Name = "cb_DetailedLog"
        Me.cb_DetailedLog.UseVisualStyleBackColor = True
        '
        'btTest
        '
        resources.ApplyResources(Me.btTest, "btTest")
        Me.btTest.Name = "btTest"
        Me.btTest.UseVisualStyleBackColor = True
        '
        'GeneralSystemControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "GeneralSystemControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents LogsPath As System.Windows.Forms.TextBox
    Friend WithEvents cb_TPLogs As System.Windows.Forms.CheckBox
    Friend WithEvents selectLogsPathButton As System.Windows.Forms.Button
    Friend WithEvents cbUseEpPlusReport As System.Windows.Forms.CheckBox
    Friend WithEvents btnClearRegistry As System.Windows.Forms.Button
    Friend WithEvents cb_DetailedLog As System.Windows.Forms.CheckBox
    Friend WithEvents btTest As Button
End Class
