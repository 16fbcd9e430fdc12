<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoadFromDocServices
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoadFromDocServices))
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.WinGrid1_DocsView = New WinFrame.WinGrid.WinGrid
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton2_ByRes = New System.Windows.Forms.RadioButton
        Me.RadioButton3_NoGroup = New System.Windows.Forms.RadioButton
        Me.RadioButton1_ByProj = New System.Windows.Forms.RadioButton
        Me.GroupBox2_Filter = New System.Windows.Forms.GroupBox
        Me.dateFilter = New System.Windows.Forms.CheckBox
        Me.CheckBox2_OpenPjonly = New System.Windows.Forms.CheckBox
        Me.periodEnd = New System.Windows.Forms.DateTimePicker
        Me.CheckBox3_SelectAll = New System.Windows.Forms.CheckBox
        Me.CheckBox1_ChangedOnly = New System.Windows.Forms.CheckBox
        Me.periodStart = New System.Windows.Forms.DateTimePicker
        Me.GroupBox3_Actions = New System.Windows.Forms.GroupBox
        Me.Button3_Archive = New System.Windows.Forms.Button
        Me.Button2_StopTracking = New System.Windows.Forms.Button
        Me.Button1_OpenCurrInExcel = New System.Windows.Forms.Button
        Me.ExcelGridPreview = New unvell.ReoGrid.ReoGridControl
        Me.excelPreview = New System.Windows.Forms.DataGridView
        Me.DocumentsView = New System.Data.DataView
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbArchive = New System.Windows.Forms.ToolStripButton
        Me.tsbUpdate = New System.Windows.Forms.ToolStripButton
        Me.tsbStopTracking = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSyncFoldersRecieve = New System.Windows.Forms.ToolStripButton
        Me.tsbSendSyncFolders = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbSync = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsb_Load = New System.Windows.Forms.ToolStripButton
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbProjects = New System.Windows.Forms.ToolStripButton
        Me.tsbPeriods = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.tsbLoad = New System.Windows.Forms.ToolStripButton
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2_Filter.SuspendLayout()
        Me.GroupBox3_Actions.SuspendLayout()
        CType(Me.excelPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DocumentsView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.ExcelGridPreview)
        Me.SplitContainer1.Panel2.Controls.Add(Me.excelPreview)
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.WinGrid1_DocsView, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox2_Filter, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox3_Actions, 2, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'WinGrid1_DocsView
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.WinGrid1_DocsView, 3)
        resources.ApplyResources(Me.WinGrid1_DocsView, "WinGrid1_DocsView")
        Me.WinGrid1_DocsView.Name = "WinGrid1_DocsView"
        Office2007Renderer1.ColorScheme = WinFrame.WinGrid.Rendering.Office2007ColorScheme.Black
        Me.WinGrid1_DocsView.Renderer = Office2007Renderer1
        Me.WinGrid1_DocsView.ShowTreeButtons = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton2_ByRes)
        Me.GroupBox1.Controls.Add(Me.RadioButton3_NoGroup)
        Me.GroupBox1.Controls.Add(Me.RadioButton1_ByProj)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'RadioButton2_ByRes
        '
        resources.ApplyResources(Me.RadioButton2_ByRes, "RadioButton2_ByRes")
        Me.RadioButton2_ByRes.Name = "RadioButton2_ByRes"
        Me.RadioButton2_ByRes.TabStop = True
        Me.RadioButton2_ByRes.UseVisualStyleBackColor = True
        '
        'RadioButton3_NoGroup
        '
        resources.ApplyResources(Me.RadioButton3_NoGroup, "RadioButton3_NoGroup")
        Me.RadioButton3_NoGroup.Name = "RadioButton3_NoGroup"
        Me.RadioButton3_NoGroup.TabStop = True
        Me.RadioButton3_NoGroup.UseVisualStyleBackColor = True
        '
        'RadioButton1_ByProj
        '
        resources.ApplyResources(Me.RadioButton1_ByProj, "RadioButton1_ByProj")
        Me.RadioButton1_ByProj.Name = "RadioButton1_ByProj"
        Me.RadioButton1_ByProj.TabStop = True
        Me.RadioButton1_ByProj.UseVisualStyleBackColor = True
        '
        'GroupBox2_Filter
        '
        Me.GroupBox2_Filter.Controls.Add(Me.dateFilter)
        Me.GroupBox2_Filter.Controls.Add(Me.CheckBox2_OpenPjonly)
        Me.GroupBox2_Filter.Controls.Add(Me.periodEnd)
        Me.GroupBox2_Filter.Controls.Add(Me.CheckBox3_SelectAll)
        Me.GroupBox2_Filter.Controls.Add(Me.CheckBox1_ChangedOnly)
        Me.GroupBox2_Filter.Controls.Add(Me.periodStart)
        resources.ApplyResources(Me.GroupBox2_Filter, "GroupBox2_Filter")
        Me.GroupBox2_Filter.Name = "GroupBox2_Filter"
        Me.GroupBox2_Filter.TabStop = False
        '
        'dateFilter
        '
        resources.ApplyResources(Me.dateFilter, "dateFilter")
        Me.dateFilter.Name = "dateFilter"
        Me.dateFilter.UseVisualStyleBackColor = True
        '
        'CheckBox2_OpenPjonly
        '
        resources.ApplyResources(Me.CheckBox2_OpenPjonly, "CheckBox2_OpenPjonly")
        Me.CheckBox2_OpenPjonly.Name = "CheckBox2_OpenPjonly"
        Me.CheckBox2_OpenPjonly.UseVisualStyleBackColor = True
        '
        'periodEnd
        '
        resources.ApplyResources(Me.periodEnd, "periodEnd")
        Me.periodEnd.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.periodEnd.Name = "periodEnd"
        '
        'CheckBox3_SelectAll
        '
        resources.ApplyResources(Me.CheckBox3_SelectAll, "CheckBox3_SelectAll")
        Me.CheckBox3_SelectAll.Name = "CheckBox3_SelectAll"
        Me.CheckBox3_SelectAll.UseVisualStyleBackColor = True
        '
        'CheckBox1_ChangedOnly
        '
        resources.ApplyResources(Me.CheckBox1_ChangedOnly, "CheckBox1_ChangedOnly")
        Me.CheckBox1_ChangedOnly.Name = "CheckBox1_ChangedOnly"
        Me.CheckBox1_ChangedOnly.UseVisualStyleBackColor = True
        '
        'periodStart
        '
        resources.ApplyResources(Me.periodStart, "periodStart")
        Me.periodStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.periodStart.Name = "periodStart"
        Me.periodStart.Value = New Date(2013, 3, 20, 0, 0, 0, 0)
        '
        'GroupBox3_Actions
        '
        Me.GroupBox3_Actions.Controls.Add(Me.Button3_Archive)
        Me.GroupBox3_Actions.Controls.Add(Me.Button2_StopTracking)
        Me.GroupBox3_Actions.Controls.Add(Me.Button1_OpenCurrInExcel)
        resources.ApplyResources(Me.GroupBox3_Actions, "GroupBox3_Actions")
        Me.GroupBox3_Actions.Name = "GroupBox3_Actions"
        Me.GroupBox3_Actions.TabStop = False
        '
        'Button3_Archive
        '
        resources.ApplyResources(Me.Button3_Archive, "Button3_Archive")
        Me.Button3_Archive.Name = "Button3_Archive"
        Me.Button3_Archive.UseVisualStyleBackColor = True
        '
        'Button2_StopTracking
        '
        resources.ApplyResources(Me.Button2_StopTracking, "Button2_StopTracking")
        Me.Button2_StopTracking.Name = "Button2_StopTracking"
        Me.Button2_StopTracking.UseVisualStyleBackColor = True
        '
        'Button1_OpenCurrInExcel
        '
        resources.ApplyResources(Me.Button1_OpenCurrInExcel, "Button1_OpenCurrInExcel")
        Me.Button1_OpenCurrInExcel.Name = "Button1_OpenCurrInExcel"
        Me.Button1_OpenCurrInExcel.UseVisualStyleBackColor = True
        '
        'ExcelGridPreview
        '
        Me.ExcelGridPreview.BackColor = System.Drawing.Color.White
        Me.ExcelGridPreview.ColumnHeaderContextMenuStrip = Nothing
        resources.ApplyResources(Me.ExcelGridPreview, "ExcelGridPreview")
        Me.ExcelGridPreview.LeadHeaderContextMenuStrip = Nothing
        Me.ExcelGridPreview.Name = "ExcelGridPreview"
        Me.ExcelGridPreview.RowHeaderContextMenuStrip = Nothing
        Me.ExcelGridPreview.Script = Nothing
        Me.ExcelGridPreview.SheetTabContextMenuStrip = Nothing
        Me.ExcelGridPreview.SheetTabNewButtonVisible = True
        Me.ExcelGridPreview.SheetTabVisible = True
        Me.ExcelGridPreview.SheetTabWidth = 60
        Me.ExcelGridPreview.ShowScrollEndSpacing = True
        '
        'excelPreview
        '
        Me.excelPreview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.excelPreview, "excelPreview")
        Me.excelPreview.Name = "excelPreview"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.SplitContainer1, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(30, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.ToolStripSeparator1, Me.tsbArchive, Me.tsbUpdate, Me.tsbStopTracking, Me.ToolStripSeparator2, Me.tsbSyncFoldersRecieve, Me.tsbSendSyncFolders, Me.ToolStripSeparator6, Me.tsbSync, Me.ToolStripSeparator5, Me.tsb_Load, Me.ToolStripLabel1, Me.ToolStripSeparator3, Me.tsbProjects, Me.tsbPeriods, Me.ToolStripSeparator4, Me.tsbLoad})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbCancel
        '
        Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancel.Image = My.Resources.Resources.Exit2
        resources.ApplyResources(Me.tsbCancel, "tsbCancel")
        Me.tsbCancel.Name = "tsbCancel"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'tsbArchive
        '
        Me.tsbArchive.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbArchive.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbArchive, "tsbArchive")
        Me.tsbArchive.Name = "tsbArchive"
        '
        'tsbUpdate
        '
        Me.tsbUpdate.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbUpdate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbUpdate, "tsbUpdate")
        Me.tsbUpdate.Name = "tsbUpdate"
        '
        'tsbStopTracking
        '
        Me.tsbStopTracking.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbStopTracking.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbStopTracking, "tsbStopTracking")
        Me.tsbStopTracking.Name = "tsbStopTracking"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'tsbSyncFoldersRecieve
        '
        Me.tsbSyncFoldersRecieve.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSyncFoldersRecieve.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbSyncFoldersRecieve, "tsbSyncFoldersRecieve")
        Me.tsbSyncFoldersRecieve.Name = "tsbSyncFoldersRecieve"
        '
        'tsbSendSyncFolders
        '
        Me.tsbSendSyncFolders.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSendSyncFolders.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbSendSyncFolders, "tsbSendSyncFolders")
        Me.tsbSendSyncFolders.Name = "tsbSendSyncFolders"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'tsbSync
        '
        Me.tsbSync.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSync.Image = My.Resources.Resources.BulikPublish
        resources.ApplyResources(Me.tsbSync, "tsbSync")
        Me.tsbSync.Name = "tsbSync"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'tsb_Load
        '
        resources.ApplyResources(Me.tsb_Load, "tsb_Load")
        Me.tsb_Load.Image = My.Resources.Resources.icon_project_50
        Me.tsb_Load.Name = "tsb_Load"
        '
        'ToolStripLabel1
        '
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripLabel1.ForeColor = System.Drawing.SystemColors.Control
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'tsbProjects
        '
        resources.ApplyResources(Me.tsbProjects, "tsbProjects")
        Me.tsbProjects.Image = My.Resources.Resources.TrackingProjects
        Me.tsbProjects.Name = "tsbProjects"
        '
        'tsbPeriods
        '
        resources.ApplyResources(Me.tsbPeriods, "tsbPeriods")
        Me.tsbPeriods.Image = My.Resources.Resources.Periods
        Me.tsbPeriods.Name = "tsbPeriods"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'tsbLoad
        '
        Me.tsbLoad.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbLoad, "tsbLoad")
        Me.tsbLoad.Name = "tsbLoad"
        '
        'LoadFromDocServices
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LoadFromDocServices"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2_Filter.ResumeLayout(False)
        Me.GroupBox2_Filter.PerformLayout()
        Me.GroupBox3_Actions.ResumeLayout(False)
        CType(Me.excelPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DocumentsView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Public WithEvents DocumentsView As System.Data.DataView
    Friend WithEvents excelPreview As System.Windows.Forms.DataGridView
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbSync As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbProjects As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSendSyncFolders As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSyncFoldersRecieve As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbPeriods As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbLoad As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbStopTracking As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbUpdate As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbArchive As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents periodEnd As System.Windows.Forms.DateTimePicker
    Friend WithEvents periodStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents dateFilter As System.Windows.Forms.CheckBox
    Friend WithEvents tsb_Load As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ExcelGridPreview As unvell.ReoGrid.ReoGridControl
    Friend WithEvents WinGrid1_DocsView As WinFrame.WinGrid.WinGrid
    Friend WithEvents RadioButton2_ByRes As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1_ByProj As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1_ChangedOnly As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3_NoGroup As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2_Filter As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBox2_OpenPjonly As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3_SelectAll As System.Windows.Forms.CheckBox
    Friend WithEvents Button1_OpenCurrInExcel As System.Windows.Forms.Button
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GroupBox3_Actions As System.Windows.Forms.GroupBox
    Friend WithEvents Button3_Archive As System.Windows.Forms.Button
    Friend WithEvents Button2_StopTracking As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
End Class
