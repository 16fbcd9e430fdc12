<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ManageVisualColumns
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ManageVisualColumns))
        Me.SettingsGridView = New System.Windows.Forms.DataGridView()
        Me.FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectFieldButton = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.FieldAlias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LinkMethod = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LinkParam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataType = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.OnPeriod = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.LinkWithAssn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.PrimaveraExport = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ReservedBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettingsView = New System.Data.DataView()
        Me.dvFieldName = New System.Data.DataView()
        Me.SettingsSummaryLabel = New System.Windows.Forms.Label()
        Me.VusColMgtMenu = New System.Windows.Forms.MenuStrip()
        Me.GlobalSettingsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.GlobalEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjSettingsMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProjEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.Quit = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.tsbCreate = New System.Windows.Forms.ToolStripButton()
        Me.tsbBind = New System.Windows.Forms.ToolStripButton()
        Me.tsbUnbind = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.tsbModeGlobal = New System.Windows.Forms.ToolStripButton()
        Me.tsbModeLocal = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.tsbProjSettingsFile = New System.Windows.Forms.ToolStripLabel()
        CType(Me.SettingsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SettingsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dvFieldName, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.VusColMgtMenu.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SettingsGridView
        '
        resources.ApplyResources(Me.SettingsGridView, "SettingsGridView")
        Me.SettingsGridView.AllowUserToDeleteRows = False
        Me.SettingsGridView.AllowUserToOrderColumns = True
        Me.SettingsGridView.AutoGenerateColumns = False
        Me.SettingsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SettingsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SettingsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FieldName, Me.selectFieldButton, Me.FieldAlias, Me.LinkMethod, Me.LinkParam, Me.DataType, Me.OnPeriod, Me.LinkWithAssn, Me.PrimaveraExport, Me.ReservedBy})
        Me.SettingsGridView.DataSource = Me.SettingsView
        Me.SettingsGridView.MultiSelect = False
        Me.SettingsGridView.Name = "SettingsGridView"
        Me.SettingsGridView.RowHeadersVisible = False
        Me.SettingsGridView.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.SettingsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'FieldName
        '
        Me.FieldName.FillWeight = 73.65021!
        resources.ApplyResources(Me.FieldName, "FieldName")
        Me.FieldName.Name = "FieldName"
        Me.FieldName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'selectFieldButton
        '
        Me.selectFieldButton.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.selectFieldButton, "selectFieldButton")
        Me.selectFieldButton.Name = "selectFieldButton"
        '
        'FieldAlias
        '
        Me.FieldAlias.FillWeight = 73.65021!
        resources.ApplyResources(Me.FieldAlias, "FieldAlias")
        Me.FieldAlias.Name = "FieldAlias"
        '
        'LinkMethod
        '
        Me.LinkMethod.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.LinkMethod.FillWeight = 36.8251!
        resources.ApplyResources(Me.LinkMethod, "LinkMethod")
        Me.LinkMethod.Name = "LinkMethod"
        Me.LinkMethod.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LinkMethod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'LinkParam
        '
        Me.LinkParam.FillWeight = 73.65021!
        resources.ApplyResources(Me.LinkParam, "LinkParam")
        Me.LinkParam.Name = "LinkParam"
        '
        'DataType
        '
        Me.DataType.FillWeight = 73.65021!
        resources.ApplyResources(Me.DataType, "DataType")
        Me.DataType.Name = "DataType"
        Me.DataType.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'OnPeriod
        '
        Me.OnPeriod.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.OnPeriod.FillWeight = 80.0!
        resources.ApplyResources(Me.OnPeriod, "OnPeriod")
        Me.OnPeriod.Name = "OnPeriod"
        Me.OnPeriod.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OnPeriod.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'LinkWithAssn
        '
        Me.LinkWithAssn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.LinkWithAssn.FillWeight = 36.8251!
        resources.ApplyResources(Me.LinkWithAssn, "LinkWithAssn")
        Me.LinkWithAssn.Name = "LinkWithAssn"
        Me.LinkWithAssn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LinkWithAssn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'PrimaveraExport
        '
        Me.PrimaveraExport.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PrimaveraExport.FillWeight = 36.8251!
        resources.ApplyResources(Me.PrimaveraExport, "PrimaveraExport")
        Me.PrimaveraExport.Name = "PrimaveraExport"
        Me.PrimaveraExport.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PrimaveraExport.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ReservedBy
        '
        resources.ApplyResources(Me.ReservedBy, "ReservedBy")
        Me.ReservedBy.Name = "ReservedBy"
        '
        'SettingsView
        '
        '
        'dvFieldName
        '
        Me.dvFieldName.ApplyDefaultSort = True
        '
        'SettingsSummaryLabel
        '
        resources.ApplyResources(Me.SettingsSummaryLabel, "SettingsSummaryLabel")
        Me.SettingsSummaryLabel.Name = "SettingsSummaryLabel"
        '
        'VusColMgtMenu
        '
        resources.ApplyResources(Me.VusColMgtMenu, "VusColMgtMenu")
        Me.VusColMgtMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GlobalSettingsMenu, Me.ProjSettingsMenu})
        Me.VusColMgtMenu.Name = "VusColMgtMenu"
        '
        'GlobalSettingsMenu
        '
        resources.ApplyResources(Me.GlobalSettingsMenu, "GlobalSettingsMenu")
        Me.GlobalSettingsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GlobalEdit})
        Me.GlobalSettingsMenu.Name = "GlobalSettingsMenu"
        '
        'GlobalEdit
        '
        resources.ApplyResources(Me.GlobalEdit, "GlobalEdit")
        Me.GlobalEdit.Name = "GlobalEdit"
        '
        'ProjSettingsMenu
        '
        resources.ApplyResources(Me.ProjSettingsMenu, "ProjSettingsMenu")
        Me.ProjSettingsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProjEdit})
        Me.ProjSettingsMenu.Name = "ProjSettingsMenu"
        '
        'ProjEdit
        '
        resources.ApplyResources(Me.ProjEdit, "ProjEdit")
        Me.ProjEdit.Name = "ProjEdit"
        '
        'Quit
        '
        resources.ApplyResources(Me.Quit, "Quit")
        Me.Quit.Name = "Quit"
        Me.Quit.UseVisualStyleBackColor = True
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.tsbCreate, Me.tsbBind, Me.tsbUnbind, Me.ToolStripSeparator1, Me.ToolStripLabel2, Me.tsbModeGlobal, Me.tsbModeLocal, Me.ToolStripSeparator2, Me.ToolStripLabel3, Me.tsbProjSettingsFile})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        '
        'tsbCreate
        '
        resources.ApplyResources(Me.tsbCreate, "tsbCreate")
        Me.tsbCreate.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCreate.Name = "tsbCreate"
        '
        'tsbBind
        '
        resources.ApplyResources(Me.tsbBind, "tsbBind")
        Me.tsbBind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbBind.Name = "tsbBind"
        '
        'tsbUnbind
        '
        resources.ApplyResources(Me.tsbUnbind, "tsbUnbind")
        Me.tsbUnbind.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbUnbind.Name = "tsbUnbind"
        '
        'ToolStripSeparator1
        '
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'ToolStripLabel2
        '
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        '
        'tsbModeGlobal
        '
        resources.ApplyResources(Me.tsbModeGlobal, "tsbModeGlobal")
        Me.tsbModeGlobal.Checked = True
        Me.tsbModeGlobal.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsbModeGlobal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbModeGlobal.Name = "tsbModeGlobal"
        '
        'tsbModeLocal
        '
        resources.ApplyResources(Me.tsbModeLocal, "tsbModeLocal")
        Me.tsbModeLocal.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbModeLocal.Name = "tsbModeLocal"
        '
        'ToolStripSeparator2
        '
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ToolStripLabel3
        '
        resources.ApplyResources(Me.ToolStripLabel3, "ToolStripLabel3")
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        '
        'tsbProjSettingsFile
        '
        resources.ApplyResources(Me.tsbProjSettingsFile, "tsbProjSettingsFile")
        Me.tsbProjSettingsFile.Name = "tsbProjSettingsFile"
        '
        'ManageVisualColumns
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Quit)
        Me.Controls.Add(Me.SettingsSummaryLabel)
        Me.Controls.Add(Me.SettingsGridView)
        Me.Controls.Add(Me.VusColMgtMenu)
        Me.MainMenuStrip = Me.VusColMgtMenu
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ManageVisualColumns"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        CType(Me.SettingsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SettingsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dvFieldName, System.ComponentModel.ISupportInitialize).EndInit()
        Me.VusColMgtMenu.ResumeLayout(False)
        Me.VusColMgtMenu.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SettingsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents SettingsSummaryLabel As System.Windows.Forms.Label
    Friend WithEvents VusColMgtMenu As System.Windows.Forms.MenuStrip
    Friend WithEvents GlobalSettingsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjSettingsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GlobalEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ProjEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Quit As System.Windows.Forms.Button
    Friend WithEvents SettingsView As System.Data.DataView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents dvFieldName As System.Data.DataView
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbCreate As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbBind As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbUnbind As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbModeGlobal As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbModeLocal As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tsbProjSettingsFile As System.Windows.Forms.ToolStripLabel
    Friend WithEvents FieldName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents selectFieldButton As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents FieldAlias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkMethod As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LinkParam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataType As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents OnPeriod As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LinkWithAssn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents PrimaveraExport As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ReservedBy As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
