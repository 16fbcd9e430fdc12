Partial Class TPSettings
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TPSettings))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Template = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Task = New System.Windows.Forms.TextBox()
        Me.OkButton = New System.Windows.Forms.Button()
        Me.CnlButton = New System.Windows.Forms.Button()
        Me.cfTemplate2 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cfTemplate = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cfTaskEPS = New System.Windows.Forms.TextBox()
        Me.cfProjEPS = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cfTaskResp = New System.Windows.Forms.TextBox()
        Me.cfProjResp = New System.Windows.Forms.TextBox()
        Me.resMove = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CustomFields = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.DeadlineReserve = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.DeadlineTaskName = New System.Windows.Forms.TextBox()
        Me.cfLevel = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.Panel_TP_SubProj = New System.Windows.Forms.Panel()
        Me.cfSubTotalsTaskUniqueID = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.SubTotalsTaskName = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TaskCustomFields = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.nameIsNumber = New System.Windows.Forms.CheckBox()
        Me.cfWSS = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.cfNSubProj = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Panel_TP_Template = New System.Windows.Forms.Panel()
        Me.Panel_TP_CF = New System.Windows.Forms.Panel()
        Me.cfPercentWorkComplete = New System.Windows.Forms.TextBox()
        Me.Label_cfPercentWorkComplete = New System.Windows.Forms.Label()
        Me.cfCumResRecalc_ = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panel_SQL = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.MSPDB_Arch = New System.Windows.Forms.TextBox()
        Me.MSPDB_Rep = New System.Windows.Forms.TextBox()
        Me.MSPDB_Pub = New System.Windows.Forms.TextBox()
        Me.MSPDB_Draft = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TPLinkLabel = New System.Windows.Forms.LinkLabel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cfNSubProj_MainTab = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.cfWSS_MainTab = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.cfMinDuration_MainTab = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.cfShortCode = New System.Windows.Forms.TextBox()
        Me.cfFullCode = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.cfTaskEPS_MainTab = New System.Windows.Forms.TextBox()
        Me.cfProjEPS_MainTab = New System.Windows.Forms.TextBox()
        Me.Panel_Transfer_Templates = New System.Windows.Forms.Panel()
        Me.SelectTemplPathButton = New System.Windows.Forms.Button()
        Me.Buttons16x16ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.TemplFolder = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LoadTemplatesButton = New System.Windows.Forms.Button()
        Me.SaveTemplatesButton = New System.Windows.Forms.Button()
        Me.LogonImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel_OptimizeTemplates = New System.Windows.Forms.Panel()
        Me.needServerLabel = New System.Windows.Forms.Label()
        Me.LocalCopyesOfEnterpriseResFields = New System.Windows.Forms.DataGridView()
        Me.ROrder = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnterpriseCustomResField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocalResField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.LocalCopyesOfEnterpriseFields = New System.Windows.Forms.DataGridView()
        Me.Order = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EnterpriseCustomField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocalField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel_About = New System.Windows.Forms.Panel()
        Me.bViewVersions = New System.Windows.Forms.Button()
        Me.bUpdateVersion = New System.Windows.Forms.Button()
        Me.aboutTab_chechUpdLabel = New System.Windows.Forms.Label()
        Me.sMacroVersion = New System.Windows.Forms.Label()
        Me.lMacroVersion = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CheckUpdates_notify = New System.Windows.Forms.CheckBox()
        Me.Panel_Ex_Sky = New System.Windows.Forms.Panel()
        Me.skyDriveGroup = New System.Windows.Forms.GroupBox()
        Me.sdReadyForImportRestr = New System.Windows.Forms.CheckBox()
        Me.sdChooseFolder = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.sdFolderPath = New System.Windows.Forms.TextBox()
        Me.skyDrivePasswordLabel = New System.Windows.Forms.Label()
        Me.skyDriveUserLabel = New System.Windows.Forms.Label()
        Me.sdPassword = New System.Windows.Forms.TextBox()
        Me.sdUser = New System.Windows.Forms.TextBox()
        Me.saveLocallyButton = New System.Windows.Forms.Button()
        Me.Panel_Unused = New System.Windows.Forms.Panel()
        Me.Panel_Deliverables = New System.Windows.Forms.Panel()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.cfChangedTask = New System.Windows.Forms.TextBox()
        Me.passedFields = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.cfDeliverableGuid = New System.Windows.Forms.TextBox()
        Me.cfDeliverableGuid_Label = New System.Windows.Forms.Label()
        Me.cfDeliverableType = New System.Windows.Forms.TextBox()
        Me.cfDeliverableType_Label = New System.Windows.Forms.Label()
        Me.createDeliverable = New System.Windows.Forms.CheckBox()
        Me.TestConnectionButton = New System.Windows.Forms.Button()
        Me.showDeliverablesTolbar = New System.Windows.Forms.CheckBox()
        Me.cfDeliverableStatus = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.cfAcceptanceDepartment = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.cfSrcDepartment = New System.Windows.Forms.TextBox()
        Me.cfDepartment = New System.Windows.Forms.TextBox()
        Me.cfDeliverableLinkType = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Panel_Updates = New System.Windows.Forms.Panel()
        Me.updTab_chechUpdLabel = New System.Windows.Forms.Label()
        Me.CheckUpdates_url = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.CheckUpdates_check_NotCheck = New System.Windows.Forms.RadioButton()
        Me.CheckUpdates_check_Build = New System.Windows.Forms.RadioButton()
        Me.CheckUpdates_check_Version = New System.Windows.Forms.RadioButton()
        Me.Panel_Ex_Sharepoint = New System.Windows.Forms.Panel()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.Panel_SettingsManage = New System.Windows.Forms.Panel()
        Me.bTemplateManager = New System.Windows.Forms.Button()
        Me.user_name = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.select_org = New System.Windows.Forms.ComboBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.delete_settings = New System.Windows.Forms.Button()
        Me.upload_settings = New System.Windows.Forms.Button()
        Me.download_settings = New System.Windows.Forms.Button()
        Me.Settings_List = New System.Windows.Forms.ListView()
        Me.ColumnHeader = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label35 = New System.Windows.Forms.Label()
        Me.select_settings = New System.Windows.Forms.ComboBox()
        Me.UseWebService = New System.Windows.Forms.CheckBox()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.SyncFolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox2.SuspendLayout()
        Me.Panel_TP_SubProj.SuspendLayout()
        Me.Panel_TP_Template.SuspendLayout()
        Me.Panel_TP_CF.SuspendLayout()
        Me.Panel_SQL.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel_Transfer_Templates.SuspendLayout()
        Me.Panel_OptimizeTemplates.SuspendLayout()
        CType(Me.LocalCopyesOfEnterpriseResFields, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocalCopyesOfEnterpriseFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_About.SuspendLayout()
        Me.Panel_Ex_Sky.SuspendLayout()
        Me.skyDriveGroup.SuspendLayout()
        Me.Panel_Unused.SuspendLayout()
        Me.Panel_Deliverables.SuspendLayout()
        Me.Panel_Updates.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel_Ex_Sharepoint.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Panel_SettingsManage.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.HelpProvider1.SetHelpKeyword(Me.Label1, resources.GetString("Label1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label1, CType(resources.GetObject("Label1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label1, resources.GetString("Label1.HelpString"))
        Me.Label1.Name = "Label1"
        Me.HelpProvider1.SetShowHelp(Me.Label1, CType(resources.GetObject("Label1.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label1, resources.GetString("Label1.ToolTip"))
        '
        'Template
        '
        resources.ApplyResources(Me.Template, "Template")
        Me.HelpProvider1.SetHelpKeyword(Me.Template, resources.GetString("Template.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Template, CType(resources.GetObject("Template.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Template, resources.GetString("Template.HelpString"))
        Me.Template.Name = "Template"
        Me.HelpProvider1.SetShowHelp(Me.Template, CType(resources.GetObject("Template.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Template, resources.GetString("Template.ToolTip"))
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.HelpProvider1.SetHelpKeyword(Me.Label2, resources.GetString("Label2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label2, CType(resources.GetObject("Label2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label2, resources.GetString("Label2.HelpString"))
        Me.Label2.Name = "Label2"
        Me.HelpProvider1.SetShowHelp(Me.Label2, CType(resources.GetObject("Label2.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label2, resources.GetString("Label2.ToolTip"))
        '
        'Task
        '
        resources.ApplyResources(Me.Task, "Task")
        Me.HelpProvider1.SetHelpKeyword(Me.Task, resources.GetString("Task.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Task, CType(resources.GetObject("Task.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Task, resources.GetString("Task.HelpString"))
        Me.Task.Name = "Task"
        Me.HelpProvider1.SetShowHelp(Me.Task, CType(resources.GetObject("Task.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Task, resources.GetString("Task.ToolTip"))
        '
        'OkButton
        '
        resources.ApplyResources(Me.OkButton, "OkButton")
        Me.HelpProvider1.SetHelpKeyword(Me.OkButton, resources.GetString("OkButton.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.OkButton, CType(resources.GetObject("OkButton.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.OkButton, resources.GetString("OkButton.HelpString"))
        Me.OkButton.Name = "OkButton"
        Me.HelpProvider1.SetShowHelp(Me.OkButton, CType(resources.GetObject("OkButton.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.OkButton, resources.GetString("OkButton.ToolTip"))
        Me.OkButton.UseVisualStyleBackColor = True
        '
        'CnlButton
        '
        resources.ApplyResources(Me.CnlButton, "CnlButton")
        Me.CnlButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.HelpProvider1.SetHelpKeyword(Me.CnlButton, resources.GetString("CnlButton.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CnlButton, CType(resources.GetObject("CnlButton.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CnlButton, resources.GetString("CnlButton.HelpString"))
        Me.CnlButton.Name = "CnlButton"
        Me.HelpProvider1.SetShowHelp(Me.CnlButton, CType(resources.GetObject("CnlButton.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.CnlButton, resources.GetString("CnlButton.ToolTip"))
        Me.CnlButton.UseVisualStyleBackColor = True
        '
        'cfTemplate2
        '
        resources.ApplyResources(Me.cfTemplate2, "cfTemplate2")
        Me.HelpProvider1.SetHelpKeyword(Me.cfTemplate2, resources.GetString("cfTemplate2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfTemplate2, CType(resources.GetObject("cfTemplate2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfTemplate2, resources.GetString("cfTemplate2.HelpString"))
        Me.cfTemplate2.Name = "cfTemplate2"
        Me.HelpProvider1.SetShowHelp(Me.cfTemplate2, CType(resources.GetObject("cfTemplate2.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfTemplate2, resources.GetString("cfTemplate2.ToolTip"))
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.HelpProvider1.SetHelpKeyword(Me.Label29, resources.GetString("Label29.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label29, CType(resources.GetObject("Label29.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label29, resources.GetString("Label29.HelpString"))
        Me.Label29.Name = "Label29"
        Me.HelpProvider1.SetShowHelp(Me.Label29, CType(resources.GetObject("Label29.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label29, resources.GetString("Label29.ToolTip"))
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.HelpProvider1.SetHelpKeyword(Me.Label4, resources.GetString("Label4.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label4, CType(resources.GetObject("Label4.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label4, resources.GetString("Label4.HelpString"))
        Me.Label4.Name = "Label4"
        Me.HelpProvider1.SetShowHelp(Me.Label4, CType(resources.GetObject("Label4.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label4, resources.GetString("Label4.ToolTip"))
        '
        'cfTemplate
        '
        resources.ApplyResources(Me.cfTemplate, "cfTemplate")
        Me.HelpProvider1.SetHelpKeyword(Me.cfTemplate, resources.GetString("cfTemplate.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfTemplate, CType(resources.GetObject("cfTemplate.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfTemplate, resources.GetString("cfTemplate.HelpString"))
        Me.cfTemplate.Name = "cfTemplate"
        Me.HelpProvider1.SetShowHelp(Me.cfTemplate, CType(resources.GetObject("cfTemplate.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfTemplate, resources.GetString("cfTemplate.ToolTip"))
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.HelpProvider1.SetHelpKeyword(Me.Label5, resources.GetString("Label5.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label5, CType(resources.GetObject("Label5.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label5, resources.GetString("Label5.HelpString"))
        Me.Label5.Name = "Label5"
        Me.HelpProvider1.SetShowHelp(Me.Label5, CType(resources.GetObject("Label5.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label5, resources.GetString("Label5.ToolTip"))
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.HelpProvider1.SetHelpKeyword(Me.Label6, resources.GetString("Label6.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label6, CType(resources.GetObject("Label6.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label6, resources.GetString("Label6.HelpString"))
        Me.Label6.Name = "Label6"
        Me.HelpProvider1.SetShowHelp(Me.Label6, CType(resources.GetObject("Label6.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label6, resources.GetString("Label6.ToolTip"))
        '
        'cfTaskEPS
        '
        resources.ApplyResources(Me.cfTaskEPS, "cfTaskEPS")
        Me.HelpProvider1.SetHelpKeyword(Me.cfTaskEPS, resources.GetString("cfTaskEPS.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfTaskEPS, CType(resources.GetObject("cfTaskEPS.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfTaskEPS, resources.GetString("cfTaskEPS.HelpString"))
        Me.cfTaskEPS.Name = "cfTaskEPS"
        Me.HelpProvider1.SetShowHelp(Me.cfTaskEPS, CType(resources.GetObject("cfTaskEPS.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfTaskEPS, resources.GetString("cfTaskEPS.ToolTip"))
        '
        'cfProjEPS
        '
        resources.ApplyResources(Me.cfProjEPS, "cfProjEPS")
        Me.HelpProvider1.SetHelpKeyword(Me.cfProjEPS, resources.GetString("cfProjEPS.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfProjEPS, CType(resources.GetObject("cfProjEPS.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfProjEPS, resources.GetString("cfProjEPS.HelpString"))
        Me.cfProjEPS.Name = "cfProjEPS"
        Me.HelpProvider1.SetShowHelp(Me.cfProjEPS, CType(resources.GetObject("cfProjEPS.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfProjEPS, resources.GetString("cfProjEPS.ToolTip"))
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.HelpProvider1.SetHelpKeyword(Me.Label8, resources.GetString("Label8.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label8, CType(resources.GetObject("Label8.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label8, resources.GetString("Label8.HelpString"))
        Me.Label8.Name = "Label8"
        Me.HelpProvider1.SetShowHelp(Me.Label8, CType(resources.GetObject("Label8.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label8, resources.GetString("Label8.ToolTip"))
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.HelpProvider1.SetHelpKeyword(Me.Label9, resources.GetString("Label9.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label9, CType(resources.GetObject("Label9.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label9, resources.GetString("Label9.HelpString"))
        Me.Label9.Name = "Label9"
        Me.HelpProvider1.SetShowHelp(Me.Label9, CType(resources.GetObject("Label9.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'cfTaskResp
        '
        resources.ApplyResources(Me.cfTaskResp, "cfTaskResp")
        Me.HelpProvider1.SetHelpKeyword(Me.cfTaskResp, resources.GetString("cfTaskResp.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfTaskResp, CType(resources.GetObject("cfTaskResp.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfTaskResp, resources.GetString("cfTaskResp.HelpString"))
        Me.cfTaskResp.Name = "cfTaskResp"
        Me.HelpProvider1.SetShowHelp(Me.cfTaskResp, CType(resources.GetObject("cfTaskResp.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfTaskResp, resources.GetString("cfTaskResp.ToolTip"))
        '
        'cfProjResp
        '
        resources.ApplyResources(Me.cfProjResp, "cfProjResp")
        Me.HelpProvider1.SetHelpKeyword(Me.cfProjResp, resources.GetString("cfProjResp.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfProjResp, CType(resources.GetObject("cfProjResp.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfProjResp, resources.GetString("cfProjResp.HelpString"))
        Me.cfProjResp.Name = "cfProjResp"
        Me.HelpProvider1.SetShowHelp(Me.cfProjResp, CType(resources.GetObject("cfProjResp.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfProjResp, resources.GetString("cfProjResp.ToolTip"))
        '
        'resMove
        '
        resources.ApplyResources(Me.resMove, "resMove")
        Me.HelpProvider1.SetHelpKeyword(Me.resMove, resources.GetString("resMove.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.resMove, CType(resources.GetObject("resMove.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.resMove, resources.GetString("resMove.HelpString"))
        Me.resMove.Name = "resMove"
        Me.HelpProvider1.SetShowHelp(Me.resMove, CType(resources.GetObject("resMove.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.resMove, resources.GetString("resMove.ToolTip"))
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.HelpProvider1.SetHelpKeyword(Me.Label3, resources.GetString("Label3.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label3, CType(resources.GetObject("Label3.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label3, resources.GetString("Label3.HelpString"))
        Me.Label3.Name = "Label3"
        Me.HelpProvider1.SetShowHelp(Me.Label3, CType(resources.GetObject("Label3.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'CustomFields
        '
        resources.ApplyResources(Me.CustomFields, "CustomFields")
        Me.HelpProvider1.SetHelpKeyword(Me.CustomFields, resources.GetString("CustomFields.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CustomFields, CType(resources.GetObject("CustomFields.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CustomFields, resources.GetString("CustomFields.HelpString"))
        Me.CustomFields.Name = "CustomFields"
        Me.HelpProvider1.SetShowHelp(Me.CustomFields, CType(resources.GetObject("CustomFields.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.CustomFields, resources.GetString("CustomFields.ToolTip"))
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.HelpProvider1.SetHelpKeyword(Me.Label22, resources.GetString("Label22.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label22, CType(resources.GetObject("Label22.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label22, resources.GetString("Label22.HelpString"))
        Me.Label22.Name = "Label22"
        Me.HelpProvider1.SetShowHelp(Me.Label22, CType(resources.GetObject("Label22.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label22, resources.GetString("Label22.ToolTip"))
        '
        'DeadlineReserve
        '
        resources.ApplyResources(Me.DeadlineReserve, "DeadlineReserve")
        Me.HelpProvider1.SetHelpKeyword(Me.DeadlineReserve, resources.GetString("DeadlineReserve.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.DeadlineReserve, CType(resources.GetObject("DeadlineReserve.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.DeadlineReserve, resources.GetString("DeadlineReserve.HelpString"))
        Me.DeadlineReserve.Name = "DeadlineReserve"
        Me.HelpProvider1.SetShowHelp(Me.DeadlineReserve, CType(resources.GetObject("DeadlineReserve.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.DeadlineReserve, resources.GetString("DeadlineReserve.ToolTip"))
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.HelpProvider1.SetHelpKeyword(Me.Label17, resources.GetString("Label17.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label17, CType(resources.GetObject("Label17.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label17, resources.GetString("Label17.HelpString"))
        Me.Label17.Name = "Label17"
        Me.HelpProvider1.SetShowHelp(Me.Label17, CType(resources.GetObject("Label17.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label17, resources.GetString("Label17.ToolTip"))
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.HelpProvider1.SetHelpKeyword(Me.Label12, resources.GetString("Label12.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label12, CType(resources.GetObject("Label12.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label12, resources.GetString("Label12.HelpString"))
        Me.Label12.Name = "Label12"
        Me.HelpProvider1.SetShowHelp(Me.Label12, CType(resources.GetObject("Label12.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label12, resources.GetString("Label12.ToolTip"))
        '
        'DeadlineTaskName
        '
        resources.ApplyResources(Me.DeadlineTaskName, "DeadlineTaskName")
        Me.HelpProvider1.SetHelpKeyword(Me.DeadlineTaskName, resources.GetString("DeadlineTaskName.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.DeadlineTaskName, CType(resources.GetObject("DeadlineTaskName.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.DeadlineTaskName, resources.GetString("DeadlineTaskName.HelpString"))
        Me.DeadlineTaskName.Name = "DeadlineTaskName"
        Me.HelpProvider1.SetShowHelp(Me.DeadlineTaskName, CType(resources.GetObject("DeadlineTaskName.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.DeadlineTaskName, resources.GetString("DeadlineTaskName.ToolTip"))
        '
        'cfLevel
        '
        resources.ApplyResources(Me.cfLevel, "cfLevel")
        Me.HelpProvider1.SetHelpKeyword(Me.cfLevel, resources.GetString("cfLevel.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfLevel, CType(resources.GetObject("cfLevel.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfLevel, resources.GetString("cfLevel.HelpString"))
        Me.cfLevel.Name = "cfLevel"
        Me.HelpProvider1.SetShowHelp(Me.cfLevel, CType(resources.GetObject("cfLevel.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfLevel, resources.GetString("cfLevel.ToolTip"))
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.HelpProvider1.SetHelpKeyword(Me.Label13, resources.GetString("Label13.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label13, CType(resources.GetObject("Label13.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label13, resources.GetString("Label13.HelpString"))
        Me.Label13.Name = "Label13"
        Me.HelpProvider1.SetShowHelp(Me.Label13, CType(resources.GetObject("Label13.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label13, resources.GetString("Label13.ToolTip"))
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBox2, resources.GetString("GroupBox2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBox2, CType(resources.GetObject("GroupBox2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBox2, resources.GetString("GroupBox2.HelpString"))
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, CType(resources.GetObject("GroupBox2.ShowHelp"), Boolean))
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, resources.GetString("GroupBox2.ToolTip"))
        '
        'TextBox1
        '
        resources.ApplyResources(Me.TextBox1, "TextBox1")
        Me.HelpProvider1.SetHelpKeyword(Me.TextBox1, resources.GetString("TextBox1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBox1, CType(resources.GetObject("TextBox1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBox1, resources.GetString("TextBox1.HelpString"))
        Me.TextBox1.Name = "TextBox1"
        Me.HelpProvider1.SetShowHelp(Me.TextBox1, CType(resources.GetObject("TextBox1.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TextBox1, resources.GetString("TextBox1.ToolTip"))
        '
        'TextBox2
        '
        resources.ApplyResources(Me.TextBox2, "TextBox2")
        Me.HelpProvider1.SetHelpKeyword(Me.TextBox2, resources.GetString("TextBox2.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBox2, CType(resources.GetObject("TextBox2.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBox2, resources.GetString("TextBox2.HelpString"))
        Me.TextBox2.Name = "TextBox2"
        Me.HelpProvider1.SetShowHelp(Me.TextBox2, CType(resources.GetObject("TextBox2.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TextBox2, resources.GetString("TextBox2.ToolTip"))
        '
        'TextBox3
        '
        resources.ApplyResources(Me.TextBox3, "TextBox3")
        Me.HelpProvider1.SetHelpKeyword(Me.TextBox3, resources.GetString("TextBox3.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBox3, CType(resources.GetObject("TextBox3.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBox3, resources.GetString("TextBox3.HelpString"))
        Me.TextBox3.Name = "TextBox3"
        Me.HelpProvider1.SetShowHelp(Me.TextBox3, CType(resources.GetObject("TextBox3.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TextBox3, resources.GetString("TextBox3.ToolTip"))
        '
        'TextBox4
        '
        resources.ApplyResources(Me.TextBox4, "TextBox4")
        Me.HelpProvider1.SetHelpKeyword(Me.TextBox4, resources.GetString("TextBox4.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBox4, CType(resources.GetObject("TextBox4.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBox4, resources.GetString("TextBox4.HelpString"))
        Me.TextBox4.Name = "TextBox4"
        Me.HelpProvider1.SetShowHelp(Me.TextBox4, CType(resources.GetObject("TextBox4.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TextBox4, resources.GetString("TextBox4.ToolTip"))
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.HelpProvider1.SetHelpKeyword(Me.Label30, resources.GetString("Label30.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label30, CType(resources.GetObject("Label30.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label30, resources.GetString("Label30.HelpString"))
        Me.Label30.Name = "Label30"
        Me.HelpProvider1.SetShowHelp(Me.Label30, CType(resources.GetObject("Label30.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label30, resources.GetString("Label30.ToolTip"))
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.HelpProvider1.SetHelpKeyword(Me.Label31, resources.GetString("Label31.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label31, CType(resources.GetObject("Label31.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label31, resources.GetString("Label31.HelpString"))
        Me.Label31.Name = "Label31"
        Me.HelpProvider1.SetShowHelp(Me.Label31, CType(resources.GetObject("Label31.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label31, resources.GetString("Label31.ToolTip"))
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.HelpProvider1.SetHelpKeyword(Me.Label32, resources.GetString("Label32.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label32, CType(resources.GetObject("Label32.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label32, resources.GetString("Label32.HelpString"))
        Me.Label32.Name = "Label32"
        Me.HelpProvider1.SetShowHelp(Me.Label32, CType(resources.GetObject("Label32.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label32, resources.GetString("Label32.ToolTip"))
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.HelpProvider1.SetHelpKeyword(Me.Label33, resources.GetString("Label33.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label33, CType(resources.GetObject("Label33.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label33, resources.GetString("Label33.HelpString"))
        Me.Label33.Name = "Label33"
        Me.HelpProvider1.SetShowHelp(Me.Label33, CType(resources.GetObject("Label33.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label33, resources.GetString("Label33.ToolTip"))
        '
        'TextBox5
        '
        resources.ApplyResources(Me.TextBox5, "TextBox5")
        Me.HelpProvider1.SetHelpKeyword(Me.TextBox5, resources.GetString("TextBox5.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TextBox5, CType(resources.GetObject("TextBox5.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TextBox5, resources.GetString("TextBox5.HelpString"))
        Me.TextBox5.Name = "TextBox5"
        Me.HelpProvider1.SetShowHelp(Me.TextBox5, CType(resources.GetObject("TextBox5.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TextBox5, resources.GetString("TextBox5.ToolTip"))
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.HelpProvider1.SetHelpKeyword(Me.Label34, resources.GetString("Label34.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label34, CType(resources.GetObject("Label34.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label34, resources.GetString("Label34.HelpString"))
        Me.Label34.Name = "Label34"
        Me.HelpProvider1.SetShowHelp(Me.Label34, CType(resources.GetObject("Label34.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label34, resources.GetString("Label34.ToolTip"))
        '
        'TreeView1
        '
        resources.ApplyResources(Me.TreeView1, "TreeView1")
        Me.HelpProvider1.SetHelpKeyword(Me.TreeView1, resources.GetString("TreeView1.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TreeView1, CType(resources.GetObject("TreeView1.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TreeView1, resources.GetString("TreeView1.HelpString"))
        Me.TreeView1.HideSelection = False
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {CType(resources.GetObject("TreeView1.Nodes"), System.Windows.Forms.TreeNode), CType(resources.GetObject("TreeView1.Nodes1"), System.Windows.Forms.TreeNode), CType(resources.GetObject("TreeView1.Nodes2"), System.Windows.Forms.TreeNode), CType(resources.GetObject("TreeView1.Nodes3"), System.Windows.Forms.TreeNode), CType(resources.GetObject("TreeView1.Nodes4"), System.Windows.Forms.TreeNode), CType(resources.GetObject("TreeView1.Nodes5"), System.Windows.Forms.TreeNode), CType(resources.GetObject("TreeView1.Nodes6"), System.Windows.Forms.TreeNode)})
        Me.HelpProvider1.SetShowHelp(Me.TreeView1, CType(resources.GetObject("TreeView1.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TreeView1, resources.GetString("TreeView1.ToolTip"))
        '
        'Panel_TP_SubProj
        '
        resources.ApplyResources(Me.Panel_TP_SubProj, "Panel_TP_SubProj")
        Me.Panel_TP_SubProj.Controls.Add(Me.cfSubTotalsTaskUniqueID)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label60)
        Me.Panel_TP_SubProj.Controls.Add(Me.SubTotalsTaskName)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label59)
        Me.Panel_TP_SubProj.Controls.Add(Me.TaskCustomFields)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label50)
        Me.Panel_TP_SubProj.Controls.Add(Me.nameIsNumber)
        Me.Panel_TP_SubProj.Controls.Add(Me.cfWSS)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label46)
        Me.Panel_TP_SubProj.Controls.Add(Me.cfNSubProj)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label26)
        Me.Panel_TP_SubProj.Controls.Add(Me.resMove)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label3)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label13)
        Me.Panel_TP_SubProj.Controls.Add(Me.CustomFields)
        Me.Panel_TP_SubProj.Controls.Add(Me.cfLevel)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label22)
        Me.Panel_TP_SubProj.Controls.Add(Me.DeadlineTaskName)
        Me.Panel_TP_SubProj.Controls.Add(Me.DeadlineReserve)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label17)
        Me.Panel_TP_SubProj.Controls.Add(Me.Label12)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_TP_SubProj, resources.GetString("Panel_TP_SubProj.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_TP_SubProj, CType(resources.GetObject("Panel_TP_SubProj.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_TP_SubProj, resources.GetString("Panel_TP_SubProj.HelpString"))
        Me.Panel_TP_SubProj.Name = "Panel_TP_SubProj"
        Me.HelpProvider1.SetShowHelp(Me.Panel_TP_SubProj, CType(resources.GetObject("Panel_TP_SubProj.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_TP_SubProj, resources.GetString("Panel_TP_SubProj.ToolTip"))
        '
        'cfSubTotalsTaskUniqueID
        '
        resources.ApplyResources(Me.cfSubTotalsTaskUniqueID, "cfSubTotalsTaskUniqueID")
        Me.HelpProvider1.SetHelpKeyword(Me.cfSubTotalsTaskUniqueID, resources.GetString("cfSubTotalsTaskUniqueID.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfSubTotalsTaskUniqueID, CType(resources.GetObject("cfSubTotalsTaskUniqueID.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfSubTotalsTaskUniqueID, resources.GetString("cfSubTotalsTaskUniqueID.HelpString"))
        Me.cfSubTotalsTaskUniqueID.Name = "cfSubTotalsTaskUniqueID"
        Me.HelpProvider1.SetShowHelp(Me.cfSubTotalsTaskUniqueID, CType(resources.GetObject("cfSubTotalsTaskUniqueID.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfSubTotalsTaskUniqueID, resources.GetString("cfSubTotalsTaskUniqueID.ToolTip"))
        '
        'Label60
        '
        resources.ApplyResources(Me.Label60, "Label60")
        Me.HelpProvider1.SetHelpKeyword(Me.Label60, resources.GetString("Label60.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label60, CType(resources.GetObject("Label60.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label60, resources.GetString("Label60.HelpString"))
        Me.Label60.Name = "Label60"
        Me.HelpProvider1.SetShowHelp(Me.Label60, CType(resources.GetObject("Label60.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label60, resources.GetString("Label60.ToolTip"))
        '
        'SubTotalsTaskName
        '
        resources.ApplyResources(Me.SubTotalsTaskName, "SubTotalsTaskName")
        Me.HelpProvider1.SetHelpKeyword(Me.SubTotalsTaskName, resources.GetString("SubTotalsTaskName.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.SubTotalsTaskName, CType(resources.GetObject("SubTotalsTaskName.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.SubTotalsTaskName, resources.GetString("SubTotalsTaskName.HelpString"))
        Me.SubTotalsTaskName.Name = "SubTotalsTaskName"
        Me.HelpProvider1.SetShowHelp(Me.SubTotalsTaskName, CType(resources.GetObject("SubTotalsTaskName.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.SubTotalsTaskName, resources.GetString("SubTotalsTaskName.ToolTip"))
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.HelpProvider1.SetHelpKeyword(Me.Label59, resources.GetString("Label59.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label59, CType(resources.GetObject("Label59.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label59, resources.GetString("Label59.HelpString"))
        Me.Label59.Name = "Label59"
        Me.HelpProvider1.SetShowHelp(Me.Label59, CType(resources.GetObject("Label59.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label59, resources.GetString("Label59.ToolTip"))
        '
        'TaskCustomFields
        '
        resources.ApplyResources(Me.TaskCustomFields, "TaskCustomFields")
        Me.HelpProvider1.SetHelpKeyword(Me.TaskCustomFields, resources.GetString("TaskCustomFields.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TaskCustomFields, CType(resources.GetObject("TaskCustomFields.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TaskCustomFields, resources.GetString("TaskCustomFields.HelpString"))
        Me.TaskCustomFields.Name = "TaskCustomFields"
        Me.HelpProvider1.SetShowHelp(Me.TaskCustomFields, CType(resources.GetObject("TaskCustomFields.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TaskCustomFields, resources.GetString("TaskCustomFields.ToolTip"))
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.HelpProvider1.SetHelpKeyword(Me.Label50, resources.GetString("Label50.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label50, CType(resources.GetObject("Label50.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label50, resources.GetString("Label50.HelpString"))
        Me.Label50.Name = "Label50"
        Me.HelpProvider1.SetShowHelp(Me.Label50, CType(resources.GetObject("Label50.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label50, resources.GetString("Label50.ToolTip"))
        '
        'nameIsNumber
        '
        resources.ApplyResources(Me.nameIsNumber, "nameIsNumber")
        Me.HelpProvider1.SetHelpKeyword(Me.nameIsNumber, resources.GetString("nameIsNumber.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.nameIsNumber, CType(resources.GetObject("nameIsNumber.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.nameIsNumber, resources.GetString("nameIsNumber.HelpString"))
        Me.nameIsNumber.Name = "nameIsNumber"
        Me.HelpProvider1.SetShowHelp(Me.nameIsNumber, CType(resources.GetObject("nameIsNumber.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.nameIsNumber, resources.GetString("nameIsNumber.ToolTip"))
        Me.nameIsNumber.UseVisualStyleBackColor = True
        '
        'cfWSS
        '
        resources.ApplyResources(Me.cfWSS, "cfWSS")
        Me.HelpProvider1.SetHelpKeyword(Me.cfWSS, resources.GetString("cfWSS.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfWSS, CType(resources.GetObject("cfWSS.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfWSS, resources.GetString("cfWSS.HelpString"))
        Me.cfWSS.Name = "cfWSS"
        Me.HelpProvider1.SetShowHelp(Me.cfWSS, CType(resources.GetObject("cfWSS.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfWSS, resources.GetString("cfWSS.ToolTip"))
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.HelpProvider1.SetHelpKeyword(Me.Label46, resources.GetString("Label46.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label46, CType(resources.GetObject("Label46.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label46, resources.GetString("Label46.HelpString"))
        Me.Label46.Name = "Label46"
        Me.HelpProvider1.SetShowHelp(Me.Label46, CType(resources.GetObject("Label46.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label46, resources.GetString("Label46.ToolTip"))
        '
        'cfNSubProj
        '
        resources.ApplyResources(Me.cfNSubProj, "cfNSubProj")
        Me.HelpProvider1.SetHelpKeyword(Me.cfNSubProj, resources.GetString("cfNSubProj.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfNSubProj, CType(resources.GetObject("cfNSubProj.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfNSubProj, resources.GetString("cfNSubProj.HelpString"))
        Me.cfNSubProj.Name = "cfNSubProj"
        Me.HelpProvider1.SetShowHelp(Me.cfNSubProj, CType(resources.GetObject("cfNSubProj.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfNSubProj, resources.GetString("cfNSubProj.ToolTip"))
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.HelpProvider1.SetHelpKeyword(Me.Label26, resources.GetString("Label26.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label26, CType(resources.GetObject("Label26.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label26, resources.GetString("Label26.HelpString"))
        Me.Label26.Name = "Label26"
        Me.HelpProvider1.SetShowHelp(Me.Label26, CType(resources.GetObject("Label26.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label26, resources.GetString("Label26.ToolTip"))
        '
        'Panel_TP_Template
        '
        resources.ApplyResources(Me.Panel_TP_Template, "Panel_TP_Template")
        Me.Panel_TP_Template.Controls.Add(Me.Label4)
        Me.Panel_TP_Template.Controls.Add(Me.cfTemplate2)
        Me.Panel_TP_Template.Controls.Add(Me.cfTemplate)
        Me.Panel_TP_Template.Controls.Add(Me.Label29)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_TP_Template, resources.GetString("Panel_TP_Template.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_TP_Template, CType(resources.GetObject("Panel_TP_Template.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_TP_Template, resources.GetString("Panel_TP_Template.HelpString"))
        Me.Panel_TP_Template.Name = "Panel_TP_Template"
        Me.HelpProvider1.SetShowHelp(Me.Panel_TP_Template, CType(resources.GetObject("Panel_TP_Template.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_TP_Template, resources.GetString("Panel_TP_Template.ToolTip"))
        '
        'Panel_TP_CF
        '
        resources.ApplyResources(Me.Panel_TP_CF, "Panel_TP_CF")
        Me.Panel_TP_CF.Controls.Add(Me.Label5)
        Me.Panel_TP_CF.Controls.Add(Me.Label8)
        Me.Panel_TP_CF.Controls.Add(Me.Label6)
        Me.Panel_TP_CF.Controls.Add(Me.cfProjResp)
        Me.Panel_TP_CF.Controls.Add(Me.cfTaskEPS)
        Me.Panel_TP_CF.Controls.Add(Me.cfTaskResp)
        Me.Panel_TP_CF.Controls.Add(Me.cfProjEPS)
        Me.Panel_TP_CF.Controls.Add(Me.Label9)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_TP_CF, resources.GetString("Panel_TP_CF.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_TP_CF, CType(resources.GetObject("Panel_TP_CF.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_TP_CF, resources.GetString("Panel_TP_CF.HelpString"))
        Me.Panel_TP_CF.Name = "Panel_TP_CF"
        Me.HelpProvider1.SetShowHelp(Me.Panel_TP_CF, CType(resources.GetObject("Panel_TP_CF.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_TP_CF, resources.GetString("Panel_TP_CF.ToolTip"))
        '
        'cfPercentWorkComplete
        '
        resources.ApplyResources(Me.cfPercentWorkComplete, "cfPercentWorkComplete")
        Me.HelpProvider1.SetHelpKeyword(Me.cfPercentWorkComplete, resources.GetString("cfPercentWorkComplete.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfPercentWorkComplete, CType(resources.GetObject("cfPercentWorkComplete.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfPercentWorkComplete, resources.GetString("cfPercentWorkComplete.HelpString"))
        Me.cfPercentWorkComplete.Name = "cfPercentWorkComplete"
        Me.HelpProvider1.SetShowHelp(Me.cfPercentWorkComplete, CType(resources.GetObject("cfPercentWorkComplete.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfPercentWorkComplete, resources.GetString("cfPercentWorkComplete.ToolTip"))
        '
        'Label_cfPercentWorkComplete
        '
        resources.ApplyResources(Me.Label_cfPercentWorkComplete, "Label_cfPercentWorkComplete")
        Me.HelpProvider1.SetHelpKeyword(Me.Label_cfPercentWorkComplete, resources.GetString("Label_cfPercentWorkComplete.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label_cfPercentWorkComplete, CType(resources.GetObject("Label_cfPercentWorkComplete.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label_cfPercentWorkComplete, resources.GetString("Label_cfPercentWorkComplete.HelpString"))
        Me.Label_cfPercentWorkComplete.Name = "Label_cfPercentWorkComplete"
        Me.HelpProvider1.SetShowHelp(Me.Label_cfPercentWorkComplete, CType(resources.GetObject("Label_cfPercentWorkComplete.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label_cfPercentWorkComplete, resources.GetString("Label_cfPercentWorkComplete.ToolTip"))
        '
        'cfCumResRecalc_
        '
        resources.ApplyResources(Me.cfCumResRecalc_, "cfCumResRecalc_")
        Me.HelpProvider1.SetHelpKeyword(Me.cfCumResRecalc_, resources.GetString("cfCumResRecalc_.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfCumResRecalc_, CType(resources.GetObject("cfCumResRecalc_.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfCumResRecalc_, resources.GetString("cfCumResRecalc_.HelpString"))
        Me.cfCumResRecalc_.Name = "cfCumResRecalc_"
        Me.HelpProvider1.SetShowHelp(Me.cfCumResRecalc_, CType(resources.GetObject("cfCumResRecalc_.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfCumResRecalc_, resources.GetString("cfCumResRecalc_.ToolTip"))
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.HelpProvider1.SetHelpKeyword(Me.Label43, resources.GetString("Label43.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label43, CType(resources.GetObject("Label43.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label43, resources.GetString("Label43.HelpString"))
        Me.Label43.Name = "Label43"
        Me.HelpProvider1.SetShowHelp(Me.Label43, CType(resources.GetObject("Label43.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label43, resources.GetString("Label43.ToolTip"))
        '
        'Panel_SQL
        '
        resources.ApplyResources(Me.Panel_SQL, "Panel_SQL")
        Me.Panel_SQL.Controls.Add(Me.GroupBox4)
        Me.Panel_SQL.Controls.Add(Me.Label1)
        Me.Panel_SQL.Controls.Add(Me.Template)
        Me.Panel_SQL.Controls.Add(Me.Label2)
        Me.Panel_SQL.Controls.Add(Me.Task)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_SQL, resources.GetString("Panel_SQL.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_SQL, CType(resources.GetObject("Panel_SQL.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_SQL, resources.GetString("Panel_SQL.HelpString"))
        Me.Panel_SQL.Name = "Panel_SQL"
        Me.HelpProvider1.SetShowHelp(Me.Panel_SQL, CType(resources.GetObject("Panel_SQL.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_SQL, resources.GetString("Panel_SQL.ToolTip"))
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.MSPDB_Arch)
        Me.GroupBox4.Controls.Add(Me.MSPDB_Rep)
        Me.GroupBox4.Controls.Add(Me.MSPDB_Pub)
        Me.GroupBox4.Controls.Add(Me.MSPDB_Draft)
        Me.GroupBox4.Controls.Add(Me.Label54)
        Me.GroupBox4.Controls.Add(Me.Label53)
        Me.GroupBox4.Controls.Add(Me.Label52)
        Me.GroupBox4.Controls.Add(Me.Label51)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBox4, resources.GetString("GroupBox4.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBox4, CType(resources.GetObject("GroupBox4.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBox4, resources.GetString("GroupBox4.HelpString"))
        Me.GroupBox4.Name = "GroupBox4"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox4, CType(resources.GetObject("GroupBox4.ShowHelp"), Boolean))
        Me.GroupBox4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox4, resources.GetString("GroupBox4.ToolTip"))
        '
        'MSPDB_Arch
        '
        resources.ApplyResources(Me.MSPDB_Arch, "MSPDB_Arch")
        Me.HelpProvider1.SetHelpKeyword(Me.MSPDB_Arch, resources.GetString("MSPDB_Arch.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.MSPDB_Arch, CType(resources.GetObject("MSPDB_Arch.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.MSPDB_Arch, resources.GetString("MSPDB_Arch.HelpString"))
        Me.MSPDB_Arch.Name = "MSPDB_Arch"
        Me.HelpProvider1.SetShowHelp(Me.MSPDB_Arch, CType(resources.GetObject("MSPDB_Arch.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.MSPDB_Arch, resources.GetString("MSPDB_Arch.ToolTip"))
        '
        'MSPDB_Rep
        '
        resources.ApplyResources(Me.MSPDB_Rep, "MSPDB_Rep")
        Me.HelpProvider1.SetHelpKeyword(Me.MSPDB_Rep, resources.GetString("MSPDB_Rep.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.MSPDB_Rep, CType(resources.GetObject("MSPDB_Rep.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.MSPDB_Rep, resources.GetString("MSPDB_Rep.HelpString"))
        Me.MSPDB_Rep.Name = "MSPDB_Rep"
        Me.HelpProvider1.SetShowHelp(Me.MSPDB_Rep, CType(resources.GetObject("MSPDB_Rep.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.MSPDB_Rep, resources.GetString("MSPDB_Rep.ToolTip"))
        '
        'MSPDB_Pub
        '
        resources.ApplyResources(Me.MSPDB_Pub, "MSPDB_Pub")
        Me.HelpProvider1.SetHelpKeyword(Me.MSPDB_Pub, resources.GetString("MSPDB_Pub.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.MSPDB_Pub, CType(resources.GetObject("MSPDB_Pub.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.MSPDB_Pub, resources.GetString("MSPDB_Pub.HelpString"))
        Me.MSPDB_Pub.Name = "MSPDB_Pub"
        Me.HelpProvider1.SetShowHelp(Me.MSPDB_Pub, CType(resources.GetObject("MSPDB_Pub.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.MSPDB_Pub, resources.GetString("MSPDB_Pub.ToolTip"))
        '
        'MSPDB_Draft
        '
        resources.ApplyResources(Me.MSPDB_Draft, "MSPDB_Draft")
        Me.HelpProvider1.SetHelpKeyword(Me.MSPDB_Draft, resources.GetString("MSPDB_Draft.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.MSPDB_Draft, CType(resources.GetObject("MSPDB_Draft.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.MSPDB_Draft, resources.GetString("MSPDB_Draft.HelpString"))
        Me.MSPDB_Draft.Name = "MSPDB_Draft"
        Me.HelpProvider1.SetShowHelp(Me.MSPDB_Draft, CType(resources.GetObject("MSPDB_Draft.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.MSPDB_Draft, resources.GetString("MSPDB_Draft.ToolTip"))
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.HelpProvider1.SetHelpKeyword(Me.Label54, resources.GetString("Label54.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label54, CType(resources.GetObject("Label54.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label54, resources.GetString("Label54.HelpString"))
        Me.Label54.Name = "Label54"
        Me.HelpProvider1.SetShowHelp(Me.Label54, CType(resources.GetObject("Label54.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label54, resources.GetString("Label54.ToolTip"))
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.HelpProvider1.SetHelpKeyword(Me.Label53, resources.GetString("Label53.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label53, CType(resources.GetObject("Label53.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label53, resources.GetString("Label53.HelpString"))
        Me.Label53.Name = "Label53"
        Me.HelpProvider1.SetShowHelp(Me.Label53, CType(resources.GetObject("Label53.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label53, resources.GetString("Label53.ToolTip"))
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.HelpProvider1.SetHelpKeyword(Me.Label52, resources.GetString("Label52.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label52, CType(resources.GetObject("Label52.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label52, resources.GetString("Label52.HelpString"))
        Me.Label52.Name = "Label52"
        Me.HelpProvider1.SetShowHelp(Me.Label52, CType(resources.GetObject("Label52.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label52, resources.GetString("Label52.ToolTip"))
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.HelpProvider1.SetHelpKeyword(Me.Label51, resources.GetString("Label51.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label51, CType(resources.GetObject("Label51.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label51, resources.GetString("Label51.HelpString"))
        Me.Label51.Name = "Label51"
        Me.HelpProvider1.SetShowHelp(Me.Label51, CType(resources.GetObject("Label51.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label51, resources.GetString("Label51.ToolTip"))
        '
        'TPLinkLabel
        '
        resources.ApplyResources(Me.TPLinkLabel, "TPLinkLabel")
        Me.HelpProvider1.SetHelpKeyword(Me.TPLinkLabel, resources.GetString("TPLinkLabel.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TPLinkLabel, CType(resources.GetObject("TPLinkLabel.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TPLinkLabel, resources.GetString("TPLinkLabel.HelpString"))
        Me.TPLinkLabel.Name = "TPLinkLabel"
        Me.HelpProvider1.SetShowHelp(Me.TPLinkLabel, CType(resources.GetObject("TPLinkLabel.ShowHelp"), Boolean))
        Me.TPLinkLabel.TabStop = True
        Me.ToolTip1.SetToolTip(Me.TPLinkLabel, resources.GetString("TPLinkLabel.ToolTip"))
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.HelpProvider1.SetHelpKeyword(Me.Label27, resources.GetString("Label27.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label27, CType(resources.GetObject("Label27.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label27, resources.GetString("Label27.HelpString"))
        Me.Label27.Name = "Label27"
        Me.HelpProvider1.SetShowHelp(Me.Label27, CType(resources.GetObject("Label27.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label27, resources.GetString("Label27.ToolTip"))
        '
        'cfNSubProj_MainTab
        '
        resources.ApplyResources(Me.cfNSubProj_MainTab, "cfNSubProj_MainTab")
        Me.HelpProvider1.SetHelpKeyword(Me.cfNSubProj_MainTab, resources.GetString("cfNSubProj_MainTab.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfNSubProj_MainTab, CType(resources.GetObject("cfNSubProj_MainTab.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfNSubProj_MainTab, resources.GetString("cfNSubProj_MainTab.HelpString"))
        Me.cfNSubProj_MainTab.Name = "cfNSubProj_MainTab"
        Me.HelpProvider1.SetShowHelp(Me.cfNSubProj_MainTab, CType(resources.GetObject("cfNSubProj_MainTab.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfNSubProj_MainTab, resources.GetString("cfNSubProj_MainTab.ToolTip"))
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.HelpProvider1.SetHelpKeyword(Me.Label47, resources.GetString("Label47.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label47, CType(resources.GetObject("Label47.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label47, resources.GetString("Label47.HelpString"))
        Me.Label47.Name = "Label47"
        Me.HelpProvider1.SetShowHelp(Me.Label47, CType(resources.GetObject("Label47.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label47, resources.GetString("Label47.ToolTip"))
        '
        'cfWSS_MainTab
        '
        resources.ApplyResources(Me.cfWSS_MainTab, "cfWSS_MainTab")
        Me.HelpProvider1.SetHelpKeyword(Me.cfWSS_MainTab, resources.GetString("cfWSS_MainTab.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfWSS_MainTab, CType(resources.GetObject("cfWSS_MainTab.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfWSS_MainTab, resources.GetString("cfWSS_MainTab.HelpString"))
        Me.cfWSS_MainTab.Name = "cfWSS_MainTab"
        Me.HelpProvider1.SetShowHelp(Me.cfWSS_MainTab, CType(resources.GetObject("cfWSS_MainTab.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfWSS_MainTab, resources.GetString("cfWSS_MainTab.ToolTip"))
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.HelpProvider1.SetHelpKeyword(Me.Label38, resources.GetString("Label38.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label38, CType(resources.GetObject("Label38.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label38, resources.GetString("Label38.HelpString"))
        Me.Label38.Name = "Label38"
        Me.HelpProvider1.SetShowHelp(Me.Label38, CType(resources.GetObject("Label38.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label38, resources.GetString("Label38.ToolTip"))
        '
        'cfMinDuration_MainTab
        '
        resources.ApplyResources(Me.cfMinDuration_MainTab, "cfMinDuration_MainTab")
        Me.HelpProvider1.SetHelpKeyword(Me.cfMinDuration_MainTab, resources.GetString("cfMinDuration_MainTab.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfMinDuration_MainTab, CType(resources.GetObject("cfMinDuration_MainTab.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfMinDuration_MainTab, resources.GetString("cfMinDuration_MainTab.HelpString"))
        Me.cfMinDuration_MainTab.Name = "cfMinDuration_MainTab"
        Me.HelpProvider1.SetShowHelp(Me.cfMinDuration_MainTab, CType(resources.GetObject("cfMinDuration_MainTab.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfMinDuration_MainTab, resources.GetString("cfMinDuration_MainTab.ToolTip"))
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.HelpProvider1.SetHelpKeyword(Me.Label49, resources.GetString("Label49.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label49, CType(resources.GetObject("Label49.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label49, resources.GetString("Label49.HelpString"))
        Me.Label49.Name = "Label49"
        Me.HelpProvider1.SetShowHelp(Me.Label49, CType(resources.GetObject("Label49.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label49, resources.GetString("Label49.ToolTip"))
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.HelpProvider1.SetHelpKeyword(Me.Label28, resources.GetString("Label28.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label28, CType(resources.GetObject("Label28.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label28, resources.GetString("Label28.HelpString"))
        Me.Label28.Name = "Label28"
        Me.HelpProvider1.SetShowHelp(Me.Label28, CType(resources.GetObject("Label28.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label28, resources.GetString("Label28.ToolTip"))
        '
        'cfShortCode
        '
        resources.ApplyResources(Me.cfShortCode, "cfShortCode")
        Me.HelpProvider1.SetHelpKeyword(Me.cfShortCode, resources.GetString("cfShortCode.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfShortCode, CType(resources.GetObject("cfShortCode.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfShortCode, resources.GetString("cfShortCode.HelpString"))
        Me.cfShortCode.Name = "cfShortCode"
        Me.HelpProvider1.SetShowHelp(Me.cfShortCode, CType(resources.GetObject("cfShortCode.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfShortCode, resources.GetString("cfShortCode.ToolTip"))
        '
        'cfFullCode
        '
        resources.ApplyResources(Me.cfFullCode, "cfFullCode")
        Me.HelpProvider1.SetHelpKeyword(Me.cfFullCode, resources.GetString("cfFullCode.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfFullCode, CType(resources.GetObject("cfFullCode.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfFullCode, resources.GetString("cfFullCode.HelpString"))
        Me.cfFullCode.Name = "cfFullCode"
        Me.HelpProvider1.SetShowHelp(Me.cfFullCode, CType(resources.GetObject("cfFullCode.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfFullCode, resources.GetString("cfFullCode.ToolTip"))
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.HelpProvider1.SetHelpKeyword(Me.Label39, resources.GetString("Label39.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label39, CType(resources.GetObject("Label39.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label39, resources.GetString("Label39.HelpString"))
        Me.Label39.Name = "Label39"
        Me.HelpProvider1.SetShowHelp(Me.Label39, CType(resources.GetObject("Label39.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label39, resources.GetString("Label39.ToolTip"))
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.HelpProvider1.SetHelpKeyword(Me.Label40, resources.GetString("Label40.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label40, CType(resources.GetObject("Label40.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label40, resources.GetString("Label40.HelpString"))
        Me.Label40.Name = "Label40"
        Me.HelpProvider1.SetShowHelp(Me.Label40, CType(resources.GetObject("Label40.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label40, resources.GetString("Label40.ToolTip"))
        '
        'cfTaskEPS_MainTab
        '
        resources.ApplyResources(Me.cfTaskEPS_MainTab, "cfTaskEPS_MainTab")
        Me.HelpProvider1.SetHelpKeyword(Me.cfTaskEPS_MainTab, resources.GetString("cfTaskEPS_MainTab.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfTaskEPS_MainTab, CType(resources.GetObject("cfTaskEPS_MainTab.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfTaskEPS_MainTab, resources.GetString("cfTaskEPS_MainTab.HelpString"))
        Me.cfTaskEPS_MainTab.Name = "cfTaskEPS_MainTab"
        Me.HelpProvider1.SetShowHelp(Me.cfTaskEPS_MainTab, CType(resources.GetObject("cfTaskEPS_MainTab.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfTaskEPS_MainTab, resources.GetString("cfTaskEPS_MainTab.ToolTip"))
        '
        'cfProjEPS_MainTab
        '
        resources.ApplyResources(Me.cfProjEPS_MainTab, "cfProjEPS_MainTab")
        Me.HelpProvider1.SetHelpKeyword(Me.cfProjEPS_MainTab, resources.GetString("cfProjEPS_MainTab.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfProjEPS_MainTab, CType(resources.GetObject("cfProjEPS_MainTab.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfProjEPS_MainTab, resources.GetString("cfProjEPS_MainTab.HelpString"))
        Me.cfProjEPS_MainTab.Name = "cfProjEPS_MainTab"
        Me.HelpProvider1.SetShowHelp(Me.cfProjEPS_MainTab, CType(resources.GetObject("cfProjEPS_MainTab.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfProjEPS_MainTab, resources.GetString("cfProjEPS_MainTab.ToolTip"))
        '
        'Panel_Transfer_Templates
        '
        resources.ApplyResources(Me.Panel_Transfer_Templates, "Panel_Transfer_Templates")
        Me.Panel_Transfer_Templates.Controls.Add(Me.SelectTemplPathButton)
        Me.Panel_Transfer_Templates.Controls.Add(Me.TemplFolder)
        Me.Panel_Transfer_Templates.Controls.Add(Me.Label41)
        Me.Panel_Transfer_Templates.Controls.Add(Me.LoadTemplatesButton)
        Me.Panel_Transfer_Templates.Controls.Add(Me.SaveTemplatesButton)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_Transfer_Templates, resources.GetString("Panel_Transfer_Templates.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_Transfer_Templates, CType(resources.GetObject("Panel_Transfer_Templates.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_Transfer_Templates, resources.GetString("Panel_Transfer_Templates.HelpString"))
        Me.Panel_Transfer_Templates.Name = "Panel_Transfer_Templates"
        Me.HelpProvider1.SetShowHelp(Me.Panel_Transfer_Templates, CType(resources.GetObject("Panel_Transfer_Templates.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_Transfer_Templates, resources.GetString("Panel_Transfer_Templates.ToolTip"))
        '
        'SelectTemplPathButton
        '
        resources.ApplyResources(Me.SelectTemplPathButton, "SelectTemplPathButton")
        Me.HelpProvider1.SetHelpKeyword(Me.SelectTemplPathButton, resources.GetString("SelectTemplPathButton.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.SelectTemplPathButton, CType(resources.GetObject("SelectTemplPathButton.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.SelectTemplPathButton, resources.GetString("SelectTemplPathButton.HelpString"))
        Me.SelectTemplPathButton.ImageList = Me.Buttons16x16ImageList
        Me.SelectTemplPathButton.Name = "SelectTemplPathButton"
        Me.HelpProvider1.SetShowHelp(Me.SelectTemplPathButton, CType(resources.GetObject("SelectTemplPathButton.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.SelectTemplPathButton, resources.GetString("SelectTemplPathButton.ToolTip"))
        Me.SelectTemplPathButton.UseVisualStyleBackColor = True
        '
        'Buttons16x16ImageList
        '
        Me.Buttons16x16ImageList.ImageStream = CType(resources.GetObject("Buttons16x16ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.Buttons16x16ImageList.TransparentColor = System.Drawing.Color.White
        Me.Buttons16x16ImageList.Images.SetKeyName(0, "OpenFile.PNG")
        '
        'TemplFolder
        '
        resources.ApplyResources(Me.TemplFolder, "TemplFolder")
        Me.HelpProvider1.SetHelpKeyword(Me.TemplFolder, resources.GetString("TemplFolder.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TemplFolder, CType(resources.GetObject("TemplFolder.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TemplFolder, resources.GetString("TemplFolder.HelpString"))
        Me.TemplFolder.Name = "TemplFolder"
        Me.HelpProvider1.SetShowHelp(Me.TemplFolder, CType(resources.GetObject("TemplFolder.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TemplFolder, resources.GetString("TemplFolder.ToolTip"))
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.HelpProvider1.SetHelpKeyword(Me.Label41, resources.GetString("Label41.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label41, CType(resources.GetObject("Label41.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label41, resources.GetString("Label41.HelpString"))
        Me.Label41.Name = "Label41"
        Me.HelpProvider1.SetShowHelp(Me.Label41, CType(resources.GetObject("Label41.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label41, resources.GetString("Label41.ToolTip"))
        '
        'LoadTemplatesButton
        '
        resources.ApplyResources(Me.LoadTemplatesButton, "LoadTemplatesButton")
        Me.HelpProvider1.SetHelpKeyword(Me.LoadTemplatesButton, resources.GetString("LoadTemplatesButton.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LoadTemplatesButton, CType(resources.GetObject("LoadTemplatesButton.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LoadTemplatesButton, resources.GetString("LoadTemplatesButton.HelpString"))
        Me.LoadTemplatesButton.Name = "LoadTemplatesButton"
        Me.HelpProvider1.SetShowHelp(Me.LoadTemplatesButton, CType(resources.GetObject("LoadTemplatesButton.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.LoadTemplatesButton, resources.GetString("LoadTemplatesButton.ToolTip"))
        Me.LoadTemplatesButton.UseVisualStyleBackColor = True
        '
        'SaveTemplatesButton
        '
        resources.ApplyResources(Me.SaveTemplatesButton, "SaveTemplatesButton")
        Me.HelpProvider1.SetHelpKeyword(Me.SaveTemplatesButton, resources.GetString("SaveTemplatesButton.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.SaveTemplatesButton, CType(resources.GetObject("SaveTemplatesButton.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.SaveTemplatesButton, resources.GetString("SaveTemplatesButton.HelpString"))
        Me.SaveTemplatesButton.Name = "SaveTemplatesButton"
        Me.HelpProvider1.SetShowHelp(Me.SaveTemplatesButton, CType(resources.GetObject("SaveTemplatesButton.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.SaveTemplatesButton, resources.GetString("SaveTemplatesButton.ToolTip"))
        Me.SaveTemplatesButton.UseVisualStyleBackColor = True
        '
        'LogonImageList
        '
        Me.LogonImageList.ImageStream = CType(resources.GetObject("LogonImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LogonImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.LogonImageList.Images.SetKeyName(0, "logon.gif")
        Me.LogonImageList.Images.SetKeyName(1, "logo.bmp")
        Me.LogonImageList.Images.SetKeyName(2, "logo.gif")
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.HelpProvider1.SetHelpKeyword(Me.Label42, resources.GetString("Label42.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label42, CType(resources.GetObject("Label42.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label42, resources.GetString("Label42.HelpString"))
        Me.Label42.Name = "Label42"
        Me.HelpProvider1.SetShowHelp(Me.Label42, CType(resources.GetObject("Label42.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label42, resources.GetString("Label42.ToolTip"))
        '
        'Panel_OptimizeTemplates
        '
        resources.ApplyResources(Me.Panel_OptimizeTemplates, "Panel_OptimizeTemplates")
        Me.Panel_OptimizeTemplates.Controls.Add(Me.needServerLabel)
        Me.Panel_OptimizeTemplates.Controls.Add(Me.LocalCopyesOfEnterpriseResFields)
        Me.Panel_OptimizeTemplates.Controls.Add(Me.Label25)
        Me.Panel_OptimizeTemplates.Controls.Add(Me.Label24)
        Me.Panel_OptimizeTemplates.Controls.Add(Me.LocalCopyesOfEnterpriseFields)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_OptimizeTemplates, resources.GetString("Panel_OptimizeTemplates.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_OptimizeTemplates, CType(resources.GetObject("Panel_OptimizeTemplates.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_OptimizeTemplates, resources.GetString("Panel_OptimizeTemplates.HelpString"))
        Me.Panel_OptimizeTemplates.Name = "Panel_OptimizeTemplates"
        Me.HelpProvider1.SetShowHelp(Me.Panel_OptimizeTemplates, CType(resources.GetObject("Panel_OptimizeTemplates.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_OptimizeTemplates, resources.GetString("Panel_OptimizeTemplates.ToolTip"))
        '
        'needServerLabel
        '
        resources.ApplyResources(Me.needServerLabel, "needServerLabel")
        Me.needServerLabel.ForeColor = System.Drawing.Color.Red
        Me.HelpProvider1.SetHelpKeyword(Me.needServerLabel, resources.GetString("needServerLabel.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.needServerLabel, CType(resources.GetObject("needServerLabel.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.needServerLabel, resources.GetString("needServerLabel.HelpString"))
        Me.needServerLabel.Name = "needServerLabel"
        Me.HelpProvider1.SetShowHelp(Me.needServerLabel, CType(resources.GetObject("needServerLabel.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.needServerLabel, resources.GetString("needServerLabel.ToolTip"))
        '
        'LocalCopyesOfEnterpriseResFields
        '
        resources.ApplyResources(Me.LocalCopyesOfEnterpriseResFields, "LocalCopyesOfEnterpriseResFields")
        Me.LocalCopyesOfEnterpriseResFields.AllowUserToOrderColumns = True
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LocalCopyesOfEnterpriseResFields.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.LocalCopyesOfEnterpriseResFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LocalCopyesOfEnterpriseResFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ROrder, Me.EnterpriseCustomResField, Me.LocalResField})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LocalCopyesOfEnterpriseResFields.DefaultCellStyle = DataGridViewCellStyle2
        Me.HelpProvider1.SetHelpKeyword(Me.LocalCopyesOfEnterpriseResFields, resources.GetString("LocalCopyesOfEnterpriseResFields.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LocalCopyesOfEnterpriseResFields, CType(resources.GetObject("LocalCopyesOfEnterpriseResFields.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LocalCopyesOfEnterpriseResFields, resources.GetString("LocalCopyesOfEnterpriseResFields.HelpString"))
        Me.LocalCopyesOfEnterpriseResFields.Name = "LocalCopyesOfEnterpriseResFields"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LocalCopyesOfEnterpriseResFields.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.LocalCopyesOfEnterpriseResFields.RowTemplate.Height = 24
        Me.HelpProvider1.SetShowHelp(Me.LocalCopyesOfEnterpriseResFields, CType(resources.GetObject("LocalCopyesOfEnterpriseResFields.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.LocalCopyesOfEnterpriseResFields, resources.GetString("LocalCopyesOfEnterpriseResFields.ToolTip"))
        '
        'ROrder
        '
        resources.ApplyResources(Me.ROrder, "ROrder")
        Me.ROrder.Name = "ROrder"
        '
        'EnterpriseCustomResField
        '
        resources.ApplyResources(Me.EnterpriseCustomResField, "EnterpriseCustomResField")
        Me.EnterpriseCustomResField.Name = "EnterpriseCustomResField"
        '
        'LocalResField
        '
        resources.ApplyResources(Me.LocalResField, "LocalResField")
        Me.LocalResField.Name = "LocalResField"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.HelpProvider1.SetHelpKeyword(Me.Label25, resources.GetString("Label25.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label25, CType(resources.GetObject("Label25.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label25, resources.GetString("Label25.HelpString"))
        Me.Label25.Name = "Label25"
        Me.HelpProvider1.SetShowHelp(Me.Label25, CType(resources.GetObject("Label25.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label25, resources.GetString("Label25.ToolTip"))
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.HelpProvider1.SetHelpKeyword(Me.Label24, resources.GetString("Label24.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label24, CType(resources.GetObject("Label24.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label24, resources.GetString("Label24.HelpString"))
        Me.Label24.Name = "Label24"
        Me.HelpProvider1.SetShowHelp(Me.Label24, CType(resources.GetObject("Label24.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label24, resources.GetString("Label24.ToolTip"))
        '
        'LocalCopyesOfEnterpriseFields
        '
        resources.ApplyResources(Me.LocalCopyesOfEnterpriseFields, "LocalCopyesOfEnterpriseFields")
        Me.LocalCopyesOfEnterpriseFields.AllowUserToOrderColumns = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LocalCopyesOfEnterpriseFields.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.LocalCopyesOfEnterpriseFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.LocalCopyesOfEnterpriseFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Order, Me.EnterpriseCustomField, Me.LocalField})
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LocalCopyesOfEnterpriseFields.DefaultCellStyle = DataGridViewCellStyle5
        Me.HelpProvider1.SetHelpKeyword(Me.LocalCopyesOfEnterpriseFields, resources.GetString("LocalCopyesOfEnterpriseFields.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.LocalCopyesOfEnterpriseFields, CType(resources.GetObject("LocalCopyesOfEnterpriseFields.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.LocalCopyesOfEnterpriseFields, resources.GetString("LocalCopyesOfEnterpriseFields.HelpString"))
        Me.LocalCopyesOfEnterpriseFields.Name = "LocalCopyesOfEnterpriseFields"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.LocalCopyesOfEnterpriseFields.RowHeadersDefaultCellStyle = DataGridViewCellStyle6
        Me.LocalCopyesOfEnterpriseFields.RowTemplate.Height = 24
        Me.HelpProvider1.SetShowHelp(Me.LocalCopyesOfEnterpriseFields, CType(resources.GetObject("LocalCopyesOfEnterpriseFields.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.LocalCopyesOfEnterpriseFields, resources.GetString("LocalCopyesOfEnterpriseFields.ToolTip"))
        '
        'Order
        '
        resources.ApplyResources(Me.Order, "Order")
        Me.Order.Name = "Order"
        '
        'EnterpriseCustomField
        '
        resources.ApplyResources(Me.EnterpriseCustomField, "EnterpriseCustomField")
        Me.EnterpriseCustomField.Name = "EnterpriseCustomField"
        '
        'LocalField
        '
        resources.ApplyResources(Me.LocalField, "LocalField")
        Me.LocalField.Name = "LocalField"
        '
        'Panel_About
        '
        resources.ApplyResources(Me.Panel_About, "Panel_About")
        Me.Panel_About.Controls.Add(Me.bViewVersions)
        Me.Panel_About.Controls.Add(Me.bUpdateVersion)
        Me.Panel_About.Controls.Add(Me.aboutTab_chechUpdLabel)
        Me.Panel_About.Controls.Add(Me.sMacroVersion)
        Me.Panel_About.Controls.Add(Me.lMacroVersion)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_About, resources.GetString("Panel_About.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_About, CType(resources.GetObject("Panel_About.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_About, resources.GetString("Panel_About.HelpString"))
        Me.Panel_About.Name = "Panel_About"
        Me.HelpProvider1.SetShowHelp(Me.Panel_About, CType(resources.GetObject("Panel_About.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_About, resources.GetString("Panel_About.ToolTip"))
        '
        'bViewVersions
        '
        resources.ApplyResources(Me.bViewVersions, "bViewVersions")
        Me.HelpProvider1.SetHelpKeyword(Me.bViewVersions, resources.GetString("bViewVersions.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.bViewVersions, CType(resources.GetObject("bViewVersions.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.bViewVersions, resources.GetString("bViewVersions.HelpString"))
        Me.bViewVersions.Name = "bViewVersions"
        Me.HelpProvider1.SetShowHelp(Me.bViewVersions, CType(resources.GetObject("bViewVersions.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.bViewVersions, resources.GetString("bViewVersions.ToolTip"))
        Me.bViewVersions.UseVisualStyleBackColor = True
        '
        'bUpdateVersion
        '
        resources.ApplyResources(Me.bUpdateVersion, "bUpdateVersion")
        Me.HelpProvider1.SetHelpKeyword(Me.bUpdateVersion, resources.GetString("bUpdateVersion.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.bUpdateVersion, CType(resources.GetObject("bUpdateVersion.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.bUpdateVersion, resources.GetString("bUpdateVersion.HelpString"))
        Me.bUpdateVersion.Name = "bUpdateVersion"
        Me.HelpProvider1.SetShowHelp(Me.bUpdateVersion, CType(resources.GetObject("bUpdateVersion.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.bUpdateVersion, resources.GetString("bUpdateVersion.ToolTip"))
        Me.bUpdateVersion.UseVisualStyleBackColor = True
        '
        'aboutTab_chechUpdLabel
        '
        resources.ApplyResources(Me.aboutTab_chechUpdLabel, "aboutTab_chechUpdLabel")
        Me.HelpProvider1.SetHelpKeyword(Me.aboutTab_chechUpdLabel, resources.GetString("aboutTab_chechUpdLabel.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.aboutTab_chechUpdLabel, CType(resources.GetObject("aboutTab_chechUpdLabel.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.aboutTab_chechUpdLabel, resources.GetString("aboutTab_chechUpdLabel.HelpString"))
        Me.aboutTab_chechUpdLabel.Name = "aboutTab_chechUpdLabel"
        Me.HelpProvider1.SetShowHelp(Me.aboutTab_chechUpdLabel, CType(resources.GetObject("aboutTab_chechUpdLabel.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.aboutTab_chechUpdLabel, resources.GetString("aboutTab_chechUpdLabel.ToolTip"))
        '
        'sMacroVersion
        '
        resources.ApplyResources(Me.sMacroVersion, "sMacroVersion")
        Me.HelpProvider1.SetHelpKeyword(Me.sMacroVersion, resources.GetString("sMacroVersion.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.sMacroVersion, CType(resources.GetObject("sMacroVersion.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.sMacroVersion, resources.GetString("sMacroVersion.HelpString"))
        Me.sMacroVersion.Name = "sMacroVersion"
        Me.HelpProvider1.SetShowHelp(Me.sMacroVersion, CType(resources.GetObject("sMacroVersion.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.sMacroVersion, resources.GetString("sMacroVersion.ToolTip"))
        '
        'lMacroVersion
        '
        resources.ApplyResources(Me.lMacroVersion, "lMacroVersion")
        Me.HelpProvider1.SetHelpKeyword(Me.lMacroVersion, resources.GetString("lMacroVersion.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.lMacroVersion, CType(resources.GetObject("lMacroVersion.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.lMacroVersion, resources.GetString("lMacroVersion.HelpString"))
        Me.lMacroVersion.Name = "lMacroVersion"
        Me.HelpProvider1.SetShowHelp(Me.lMacroVersion, CType(resources.GetObject("lMacroVersion.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.lMacroVersion, resources.GetString("lMacroVersion.ToolTip"))
        '
        'CheckUpdates_notify
        '
        resources.ApplyResources(Me.CheckUpdates_notify, "CheckUpdates_notify")
        Me.HelpProvider1.SetHelpKeyword(Me.CheckUpdates_notify, resources.GetString("CheckUpdates_notify.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CheckUpdates_notify, CType(resources.GetObject("CheckUpdates_notify.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CheckUpdates_notify, resources.GetString("CheckUpdates_notify.HelpString"))
        Me.CheckUpdates_notify.Name = "CheckUpdates_notify"
        Me.HelpProvider1.SetShowHelp(Me.CheckUpdates_notify, CType(resources.GetObject("CheckUpdates_notify.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.CheckUpdates_notify, resources.GetString("CheckUpdates_notify.ToolTip"))
        Me.CheckUpdates_notify.UseVisualStyleBackColor = True
        '
        'Panel_Ex_Sky
        '
        resources.ApplyResources(Me.Panel_Ex_Sky, "Panel_Ex_Sky")
        Me.Panel_Ex_Sky.Controls.Add(Me.skyDriveGroup)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_Ex_Sky, resources.GetString("Panel_Ex_Sky.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_Ex_Sky, CType(resources.GetObject("Panel_Ex_Sky.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_Ex_Sky, resources.GetString("Panel_Ex_Sky.HelpString"))
        Me.Panel_Ex_Sky.Name = "Panel_Ex_Sky"
        Me.HelpProvider1.SetShowHelp(Me.Panel_Ex_Sky, CType(resources.GetObject("Panel_Ex_Sky.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_Ex_Sky, resources.GetString("Panel_Ex_Sky.ToolTip"))
        '
        'skyDriveGroup
        '
        resources.ApplyResources(Me.skyDriveGroup, "skyDriveGroup")
        Me.skyDriveGroup.Controls.Add(Me.sdReadyForImportRestr)
        Me.skyDriveGroup.Controls.Add(Me.sdChooseFolder)
        Me.skyDriveGroup.Controls.Add(Me.Label23)
        Me.skyDriveGroup.Controls.Add(Me.sdFolderPath)
        Me.skyDriveGroup.Controls.Add(Me.skyDrivePasswordLabel)
        Me.skyDriveGroup.Controls.Add(Me.skyDriveUserLabel)
        Me.skyDriveGroup.Controls.Add(Me.sdPassword)
        Me.skyDriveGroup.Controls.Add(Me.sdUser)
        Me.HelpProvider1.SetHelpKeyword(Me.skyDriveGroup, resources.GetString("skyDriveGroup.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.skyDriveGroup, CType(resources.GetObject("skyDriveGroup.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.skyDriveGroup, resources.GetString("skyDriveGroup.HelpString"))
        Me.skyDriveGroup.Name = "skyDriveGroup"
        Me.HelpProvider1.SetShowHelp(Me.skyDriveGroup, CType(resources.GetObject("skyDriveGroup.ShowHelp"), Boolean))
        Me.skyDriveGroup.TabStop = False
        Me.ToolTip1.SetToolTip(Me.skyDriveGroup, resources.GetString("skyDriveGroup.ToolTip"))
        '
        'sdReadyForImportRestr
        '
        resources.ApplyResources(Me.sdReadyForImportRestr, "sdReadyForImportRestr")
        Me.HelpProvider1.SetHelpKeyword(Me.sdReadyForImportRestr, resources.GetString("sdReadyForImportRestr.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.sdReadyForImportRestr, CType(resources.GetObject("sdReadyForImportRestr.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.sdReadyForImportRestr, resources.GetString("sdReadyForImportRestr.HelpString"))
        Me.sdReadyForImportRestr.Name = "sdReadyForImportRestr"
        Me.HelpProvider1.SetShowHelp(Me.sdReadyForImportRestr, CType(resources.GetObject("sdReadyForImportRestr.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.sdReadyForImportRestr, resources.GetString("sdReadyForImportRestr.ToolTip"))
        Me.sdReadyForImportRestr.UseVisualStyleBackColor = True
        '
        'sdChooseFolder
        '
        resources.ApplyResources(Me.sdChooseFolder, "sdChooseFolder")
        Me.HelpProvider1.SetHelpKeyword(Me.sdChooseFolder, resources.GetString("sdChooseFolder.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.sdChooseFolder, CType(resources.GetObject("sdChooseFolder.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.sdChooseFolder, resources.GetString("sdChooseFolder.HelpString"))
        Me.sdChooseFolder.Name = "sdChooseFolder"
        Me.HelpProvider1.SetShowHelp(Me.sdChooseFolder, CType(resources.GetObject("sdChooseFolder.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.sdChooseFolder, resources.GetString("sdChooseFolder.ToolTip"))
        Me.sdChooseFolder.UseVisualStyleBackColor = True
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.HelpProvider1.SetHelpKeyword(Me.Label23, resources.GetString("Label23.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label23, CType(resources.GetObject("Label23.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label23, resources.GetString("Label23.HelpString"))
        Me.Label23.Name = "Label23"
        Me.HelpProvider1.SetShowHelp(Me.Label23, CType(resources.GetObject("Label23.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label23, resources.GetString("Label23.ToolTip"))
        '
        'sdFolderPath
        '
        resources.ApplyResources(Me.sdFolderPath, "sdFolderPath")
        Me.HelpProvider1.SetHelpKeyword(Me.sdFolderPath, resources.GetString("sdFolderPath.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.sdFolderPath, CType(resources.GetObject("sdFolderPath.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.sdFolderPath, resources.GetString("sdFolderPath.HelpString"))
        Me.sdFolderPath.Name = "sdFolderPath"
        Me.sdFolderPath.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.sdFolderPath, CType(resources.GetObject("sdFolderPath.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.sdFolderPath, resources.GetString("sdFolderPath.ToolTip"))
        '
        'skyDrivePasswordLabel
        '
        resources.ApplyResources(Me.skyDrivePasswordLabel, "skyDrivePasswordLabel")
        Me.HelpProvider1.SetHelpKeyword(Me.skyDrivePasswordLabel, resources.GetString("skyDrivePasswordLabel.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.skyDrivePasswordLabel, CType(resources.GetObject("skyDrivePasswordLabel.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.skyDrivePasswordLabel, resources.GetString("skyDrivePasswordLabel.HelpString"))
        Me.skyDrivePasswordLabel.Name = "skyDrivePasswordLabel"
        Me.HelpProvider1.SetShowHelp(Me.skyDrivePasswordLabel, CType(resources.GetObject("skyDrivePasswordLabel.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.skyDrivePasswordLabel, resources.GetString("skyDrivePasswordLabel.ToolTip"))
        '
        'skyDriveUserLabel
        '
        resources.ApplyResources(Me.skyDriveUserLabel, "skyDriveUserLabel")
        Me.HelpProvider1.SetHelpKeyword(Me.skyDriveUserLabel, resources.GetString("skyDriveUserLabel.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.skyDriveUserLabel, CType(resources.GetObject("skyDriveUserLabel.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.skyDriveUserLabel, resources.GetString("skyDriveUserLabel.HelpString"))
        Me.skyDriveUserLabel.Name = "skyDriveUserLabel"
        Me.HelpProvider1.SetShowHelp(Me.skyDriveUserLabel, CType(resources.GetObject("skyDriveUserLabel.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.skyDriveUserLabel, resources.GetString("skyDriveUserLabel.ToolTip"))
        '
        'sdPassword
        '
        resources.ApplyResources(Me.sdPassword, "sdPassword")
        Me.HelpProvider1.SetHelpKeyword(Me.sdPassword, resources.GetString("sdPassword.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.sdPassword, CType(resources.GetObject("sdPassword.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.sdPassword, resources.GetString("sdPassword.HelpString"))
        Me.sdPassword.Name = "sdPassword"
        Me.HelpProvider1.SetShowHelp(Me.sdPassword, CType(resources.GetObject("sdPassword.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.sdPassword, resources.GetString("sdPassword.ToolTip"))
        Me.sdPassword.UseSystemPasswordChar = True
        '
        'sdUser
        '
        resources.ApplyResources(Me.sdUser, "sdUser")
        Me.HelpProvider1.SetHelpKeyword(Me.sdUser, resources.GetString("sdUser.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.sdUser, CType(resources.GetObject("sdUser.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.sdUser, resources.GetString("sdUser.HelpString"))
        Me.sdUser.Name = "sdUser"
        Me.HelpProvider1.SetShowHelp(Me.sdUser, CType(resources.GetObject("sdUser.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.sdUser, resources.GetString("sdUser.ToolTip"))
        '
        'saveLocallyButton
        '
        resources.ApplyResources(Me.saveLocallyButton, "saveLocallyButton")
        Me.HelpProvider1.SetHelpKeyword(Me.saveLocallyButton, resources.GetString("saveLocallyButton.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.saveLocallyButton, CType(resources.GetObject("saveLocallyButton.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.saveLocallyButton, resources.GetString("saveLocallyButton.HelpString"))
        Me.saveLocallyButton.Name = "saveLocallyButton"
        Me.HelpProvider1.SetShowHelp(Me.saveLocallyButton, CType(resources.GetObject("saveLocallyButton.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.saveLocallyButton, resources.GetString("saveLocallyButton.ToolTip"))
        Me.saveLocallyButton.UseVisualStyleBackColor = True
        '
        'Panel_Unused
        '
        resources.ApplyResources(Me.Panel_Unused, "Panel_Unused")
        Me.Panel_Unused.Controls.Add(Me.Label_cfPercentWorkComplete)
        Me.Panel_Unused.Controls.Add(Me.cfPercentWorkComplete)
        Me.Panel_Unused.Controls.Add(Me.Label43)
        Me.Panel_Unused.Controls.Add(Me.cfCumResRecalc_)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_Unused, resources.GetString("Panel_Unused.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_Unused, CType(resources.GetObject("Panel_Unused.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_Unused, resources.GetString("Panel_Unused.HelpString"))
        Me.Panel_Unused.Name = "Panel_Unused"
        Me.HelpProvider1.SetShowHelp(Me.Panel_Unused, CType(resources.GetObject("Panel_Unused.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_Unused, resources.GetString("Panel_Unused.ToolTip"))
        '
        'Panel_Deliverables
        '
        resources.ApplyResources(Me.Panel_Deliverables, "Panel_Deliverables")
        Me.Panel_Deliverables.Controls.Add(Me.Label70)
        Me.Panel_Deliverables.Controls.Add(Me.cfChangedTask)
        Me.Panel_Deliverables.Controls.Add(Me.passedFields)
        Me.Panel_Deliverables.Controls.Add(Me.Label69)
        Me.Panel_Deliverables.Controls.Add(Me.cfDeliverableGuid)
        Me.Panel_Deliverables.Controls.Add(Me.cfDeliverableGuid_Label)
        Me.Panel_Deliverables.Controls.Add(Me.cfDeliverableType)
        Me.Panel_Deliverables.Controls.Add(Me.cfDeliverableType_Label)
        Me.Panel_Deliverables.Controls.Add(Me.createDeliverable)
        Me.Panel_Deliverables.Controls.Add(Me.TestConnectionButton)
        Me.Panel_Deliverables.Controls.Add(Me.showDeliverablesTolbar)
        Me.Panel_Deliverables.Controls.Add(Me.cfDeliverableStatus)
        Me.Panel_Deliverables.Controls.Add(Me.Label65)
        Me.Panel_Deliverables.Controls.Add(Me.cfAcceptanceDepartment)
        Me.Panel_Deliverables.Controls.Add(Me.Label64)
        Me.Panel_Deliverables.Controls.Add(Me.cfSrcDepartment)
        Me.Panel_Deliverables.Controls.Add(Me.cfDepartment)
        Me.Panel_Deliverables.Controls.Add(Me.cfDeliverableLinkType)
        Me.Panel_Deliverables.Controls.Add(Me.Label63)
        Me.Panel_Deliverables.Controls.Add(Me.Label62)
        Me.Panel_Deliverables.Controls.Add(Me.Label61)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_Deliverables, resources.GetString("Panel_Deliverables.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_Deliverables, CType(resources.GetObject("Panel_Deliverables.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_Deliverables, resources.GetString("Panel_Deliverables.HelpString"))
        Me.Panel_Deliverables.Name = "Panel_Deliverables"
        Me.HelpProvider1.SetShowHelp(Me.Panel_Deliverables, CType(resources.GetObject("Panel_Deliverables.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_Deliverables, resources.GetString("Panel_Deliverables.ToolTip"))
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.HelpProvider1.SetHelpKeyword(Me.Label70, resources.GetString("Label70.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label70, CType(resources.GetObject("Label70.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label70, resources.GetString("Label70.HelpString"))
        Me.Label70.Name = "Label70"
        Me.HelpProvider1.SetShowHelp(Me.Label70, CType(resources.GetObject("Label70.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label70, resources.GetString("Label70.ToolTip"))
        '
        'cfChangedTask
        '
        resources.ApplyResources(Me.cfChangedTask, "cfChangedTask")
        Me.HelpProvider1.SetHelpKeyword(Me.cfChangedTask, resources.GetString("cfChangedTask.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfChangedTask, CType(resources.GetObject("cfChangedTask.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfChangedTask, resources.GetString("cfChangedTask.HelpString"))
        Me.cfChangedTask.Name = "cfChangedTask"
        Me.HelpProvider1.SetShowHelp(Me.cfChangedTask, CType(resources.GetObject("cfChangedTask.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfChangedTask, resources.GetString("cfChangedTask.ToolTip"))
        '
        'passedFields
        '
        resources.ApplyResources(Me.passedFields, "passedFields")
        Me.HelpProvider1.SetHelpKeyword(Me.passedFields, resources.GetString("passedFields.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.passedFields, CType(resources.GetObject("passedFields.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.passedFields, resources.GetString("passedFields.HelpString"))
        Me.passedFields.Name = "passedFields"
        Me.HelpProvider1.SetShowHelp(Me.passedFields, CType(resources.GetObject("passedFields.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.passedFields, resources.GetString("passedFields.ToolTip"))
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.HelpProvider1.SetHelpKeyword(Me.Label69, resources.GetString("Label69.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label69, CType(resources.GetObject("Label69.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label69, resources.GetString("Label69.HelpString"))
        Me.Label69.Name = "Label69"
        Me.HelpProvider1.SetShowHelp(Me.Label69, CType(resources.GetObject("Label69.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label69, resources.GetString("Label69.ToolTip"))
        '
        'cfDeliverableGuid
        '
        resources.ApplyResources(Me.cfDeliverableGuid, "cfDeliverableGuid")
        Me.HelpProvider1.SetHelpKeyword(Me.cfDeliverableGuid, resources.GetString("cfDeliverableGuid.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfDeliverableGuid, CType(resources.GetObject("cfDeliverableGuid.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfDeliverableGuid, resources.GetString("cfDeliverableGuid.HelpString"))
        Me.cfDeliverableGuid.Name = "cfDeliverableGuid"
        Me.HelpProvider1.SetShowHelp(Me.cfDeliverableGuid, CType(resources.GetObject("cfDeliverableGuid.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfDeliverableGuid, resources.GetString("cfDeliverableGuid.ToolTip"))
        '
        'cfDeliverableGuid_Label
        '
        resources.ApplyResources(Me.cfDeliverableGuid_Label, "cfDeliverableGuid_Label")
        Me.HelpProvider1.SetHelpKeyword(Me.cfDeliverableGuid_Label, resources.GetString("cfDeliverableGuid_Label.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfDeliverableGuid_Label, CType(resources.GetObject("cfDeliverableGuid_Label.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfDeliverableGuid_Label, resources.GetString("cfDeliverableGuid_Label.HelpString"))
        Me.cfDeliverableGuid_Label.Name = "cfDeliverableGuid_Label"
        Me.HelpProvider1.SetShowHelp(Me.cfDeliverableGuid_Label, CType(resources.GetObject("cfDeliverableGuid_Label.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfDeliverableGuid_Label, resources.GetString("cfDeliverableGuid_Label.ToolTip"))
        '
        'cfDeliverableType
        '
        resources.ApplyResources(Me.cfDeliverableType, "cfDeliverableType")
        Me.HelpProvider1.SetHelpKeyword(Me.cfDeliverableType, resources.GetString("cfDeliverableType.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfDeliverableType, CType(resources.GetObject("cfDeliverableType.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfDeliverableType, resources.GetString("cfDeliverableType.HelpString"))
        Me.cfDeliverableType.Name = "cfDeliverableType"
        Me.HelpProvider1.SetShowHelp(Me.cfDeliverableType, CType(resources.GetObject("cfDeliverableType.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfDeliverableType, resources.GetString("cfDeliverableType.ToolTip"))
        '
        'cfDeliverableType_Label
        '
        resources.ApplyResources(Me.cfDeliverableType_Label, "cfDeliverableType_Label")
        Me.HelpProvider1.SetHelpKeyword(Me.cfDeliverableType_Label, resources.GetString("cfDeliverableType_Label.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfDeliverableType_Label, CType(resources.GetObject("cfDeliverableType_Label.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfDeliverableType_Label, resources.GetString("cfDeliverableType_Label.HelpString"))
        Me.cfDeliverableType_Label.Name = "cfDeliverableType_Label"
        Me.HelpProvider1.SetShowHelp(Me.cfDeliverableType_Label, CType(resources.GetObject("cfDeliverableType_Label.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfDeliverableType_Label, resources.GetString("cfDeliverableType_Label.ToolTip"))
        '
        'createDeliverable
        '
        resources.ApplyResources(Me.createDeliverable, "createDeliverable")
        Me.HelpProvider1.SetHelpKeyword(Me.createDeliverable, resources.GetString("createDeliverable.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.createDeliverable, CType(resources.GetObject("createDeliverable.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.createDeliverable, resources.GetString("createDeliverable.HelpString"))
        Me.createDeliverable.Name = "createDeliverable"
        Me.HelpProvider1.SetShowHelp(Me.createDeliverable, CType(resources.GetObject("createDeliverable.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.createDeliverable, resources.GetString("createDeliverable.ToolTip"))
        Me.createDeliverable.UseVisualStyleBackColor = True
        '
        'TestConnectionButton
        '
        resources.ApplyResources(Me.TestConnectionButton, "TestConnectionButton")
        Me.HelpProvider1.SetHelpKeyword(Me.TestConnectionButton, resources.GetString("TestConnectionButton.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.TestConnectionButton, CType(resources.GetObject("TestConnectionButton.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.TestConnectionButton, resources.GetString("TestConnectionButton.HelpString"))
        Me.TestConnectionButton.Name = "TestConnectionButton"
        Me.HelpProvider1.SetShowHelp(Me.TestConnectionButton, CType(resources.GetObject("TestConnectionButton.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.TestConnectionButton, resources.GetString("TestConnectionButton.ToolTip"))
        Me.TestConnectionButton.UseVisualStyleBackColor = True
        '
        'showDeliverablesTolbar
        '
        resources.ApplyResources(Me.showDeliverablesTolbar, "showDeliverablesTolbar")
        Me.HelpProvider1.SetHelpKeyword(Me.showDeliverablesTolbar, resources.GetString("showDeliverablesTolbar.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.showDeliverablesTolbar, CType(resources.GetObject("showDeliverablesTolbar.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.showDeliverablesTolbar, resources.GetString("showDeliverablesTolbar.HelpString"))
        Me.showDeliverablesTolbar.Name = "showDeliverablesTolbar"
        Me.HelpProvider1.SetShowHelp(Me.showDeliverablesTolbar, CType(resources.GetObject("showDeliverablesTolbar.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.showDeliverablesTolbar, resources.GetString("showDeliverablesTolbar.ToolTip"))
        Me.showDeliverablesTolbar.UseVisualStyleBackColor = True
        '
        'cfDeliverableStatus
        '
        resources.ApplyResources(Me.cfDeliverableStatus, "cfDeliverableStatus")
        Me.HelpProvider1.SetHelpKeyword(Me.cfDeliverableStatus, resources.GetString("cfDeliverableStatus.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfDeliverableStatus, CType(resources.GetObject("cfDeliverableStatus.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfDeliverableStatus, resources.GetString("cfDeliverableStatus.HelpString"))
        Me.cfDeliverableStatus.Name = "cfDeliverableStatus"
        Me.HelpProvider1.SetShowHelp(Me.cfDeliverableStatus, CType(resources.GetObject("cfDeliverableStatus.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfDeliverableStatus, resources.GetString("cfDeliverableStatus.ToolTip"))
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.HelpProvider1.SetHelpKeyword(Me.Label65, resources.GetString("Label65.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label65, CType(resources.GetObject("Label65.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label65, resources.GetString("Label65.HelpString"))
        Me.Label65.Name = "Label65"
        Me.HelpProvider1.SetShowHelp(Me.Label65, CType(resources.GetObject("Label65.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label65, resources.GetString("Label65.ToolTip"))
        '
        'cfAcceptanceDepartment
        '
        resources.ApplyResources(Me.cfAcceptanceDepartment, "cfAcceptanceDepartment")
        Me.HelpProvider1.SetHelpKeyword(Me.cfAcceptanceDepartment, resources.GetString("cfAcceptanceDepartment.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfAcceptanceDepartment, CType(resources.GetObject("cfAcceptanceDepartment.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfAcceptanceDepartment, resources.GetString("cfAcceptanceDepartment.HelpString"))
        Me.cfAcceptanceDepartment.Name = "cfAcceptanceDepartment"
        Me.HelpProvider1.SetShowHelp(Me.cfAcceptanceDepartment, CType(resources.GetObject("cfAcceptanceDepartment.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfAcceptanceDepartment, resources.GetString("cfAcceptanceDepartment.ToolTip"))
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.HelpProvider1.SetHelpKeyword(Me.Label64, resources.GetString("Label64.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label64, CType(resources.GetObject("Label64.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label64, resources.GetString("Label64.HelpString"))
        Me.Label64.Name = "Label64"
        Me.HelpProvider1.SetShowHelp(Me.Label64, CType(resources.GetObject("Label64.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label64, resources.GetString("Label64.ToolTip"))
        '
        'cfSrcDepartment
        '
        resources.ApplyResources(Me.cfSrcDepartment, "cfSrcDepartment")
        Me.HelpProvider1.SetHelpKeyword(Me.cfSrcDepartment, resources.GetString("cfSrcDepartment.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfSrcDepartment, CType(resources.GetObject("cfSrcDepartment.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfSrcDepartment, resources.GetString("cfSrcDepartment.HelpString"))
        Me.cfSrcDepartment.Name = "cfSrcDepartment"
        Me.HelpProvider1.SetShowHelp(Me.cfSrcDepartment, CType(resources.GetObject("cfSrcDepartment.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfSrcDepartment, resources.GetString("cfSrcDepartment.ToolTip"))
        '
        'cfDepartment
        '
        resources.ApplyResources(Me.cfDepartment, "cfDepartment")
        Me.HelpProvider1.SetHelpKeyword(Me.cfDepartment, resources.GetString("cfDepartment.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfDepartment, CType(resources.GetObject("cfDepartment.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfDepartment, resources.GetString("cfDepartment.HelpString"))
        Me.cfDepartment.Name = "cfDepartment"
        Me.HelpProvider1.SetShowHelp(Me.cfDepartment, CType(resources.GetObject("cfDepartment.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfDepartment, resources.GetString("cfDepartment.ToolTip"))
        '
        'cfDeliverableLinkType
        '
        resources.ApplyResources(Me.cfDeliverableLinkType, "cfDeliverableLinkType")
        Me.HelpProvider1.SetHelpKeyword(Me.cfDeliverableLinkType, resources.GetString("cfDeliverableLinkType.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.cfDeliverableLinkType, CType(resources.GetObject("cfDeliverableLinkType.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.cfDeliverableLinkType, resources.GetString("cfDeliverableLinkType.HelpString"))
        Me.cfDeliverableLinkType.Name = "cfDeliverableLinkType"
        Me.HelpProvider1.SetShowHelp(Me.cfDeliverableLinkType, CType(resources.GetObject("cfDeliverableLinkType.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.cfDeliverableLinkType, resources.GetString("cfDeliverableLinkType.ToolTip"))
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.HelpProvider1.SetHelpKeyword(Me.Label63, resources.GetString("Label63.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label63, CType(resources.GetObject("Label63.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label63, resources.GetString("Label63.HelpString"))
        Me.Label63.Name = "Label63"
        Me.HelpProvider1.SetShowHelp(Me.Label63, CType(resources.GetObject("Label63.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label63, resources.GetString("Label63.ToolTip"))
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.HelpProvider1.SetHelpKeyword(Me.Label62, resources.GetString("Label62.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label62, CType(resources.GetObject("Label62.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label62, resources.GetString("Label62.HelpString"))
        Me.Label62.Name = "Label62"
        Me.HelpProvider1.SetShowHelp(Me.Label62, CType(resources.GetObject("Label62.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label62, resources.GetString("Label62.ToolTip"))
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.HelpProvider1.SetHelpKeyword(Me.Label61, resources.GetString("Label61.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label61, CType(resources.GetObject("Label61.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label61, resources.GetString("Label61.HelpString"))
        Me.Label61.Name = "Label61"
        Me.HelpProvider1.SetShowHelp(Me.Label61, CType(resources.GetObject("Label61.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label61, resources.GetString("Label61.ToolTip"))
        '
        'Panel_Updates
        '
        resources.ApplyResources(Me.Panel_Updates, "Panel_Updates")
        Me.Panel_Updates.Controls.Add(Me.updTab_chechUpdLabel)
        Me.Panel_Updates.Controls.Add(Me.CheckUpdates_notify)
        Me.Panel_Updates.Controls.Add(Me.CheckUpdates_url)
        Me.Panel_Updates.Controls.Add(Me.Label68)
        Me.Panel_Updates.Controls.Add(Me.GroupBox8)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_Updates, resources.GetString("Panel_Updates.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_Updates, CType(resources.GetObject("Panel_Updates.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_Updates, resources.GetString("Panel_Updates.HelpString"))
        Me.Panel_Updates.Name = "Panel_Updates"
        Me.HelpProvider1.SetShowHelp(Me.Panel_Updates, CType(resources.GetObject("Panel_Updates.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_Updates, resources.GetString("Panel_Updates.ToolTip"))
        '
        'updTab_chechUpdLabel
        '
        resources.ApplyResources(Me.updTab_chechUpdLabel, "updTab_chechUpdLabel")
        Me.HelpProvider1.SetHelpKeyword(Me.updTab_chechUpdLabel, resources.GetString("updTab_chechUpdLabel.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.updTab_chechUpdLabel, CType(resources.GetObject("updTab_chechUpdLabel.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.updTab_chechUpdLabel, resources.GetString("updTab_chechUpdLabel.HelpString"))
        Me.updTab_chechUpdLabel.Name = "updTab_chechUpdLabel"
        Me.HelpProvider1.SetShowHelp(Me.updTab_chechUpdLabel, CType(resources.GetObject("updTab_chechUpdLabel.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.updTab_chechUpdLabel, resources.GetString("updTab_chechUpdLabel.ToolTip"))
        '
        'CheckUpdates_url
        '
        resources.ApplyResources(Me.CheckUpdates_url, "CheckUpdates_url")
        Me.HelpProvider1.SetHelpKeyword(Me.CheckUpdates_url, resources.GetString("CheckUpdates_url.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CheckUpdates_url, CType(resources.GetObject("CheckUpdates_url.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CheckUpdates_url, resources.GetString("CheckUpdates_url.HelpString"))
        Me.CheckUpdates_url.Name = "CheckUpdates_url"
        Me.HelpProvider1.SetShowHelp(Me.CheckUpdates_url, CType(resources.GetObject("CheckUpdates_url.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.CheckUpdates_url, resources.GetString("CheckUpdates_url.ToolTip"))
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.HelpProvider1.SetHelpKeyword(Me.Label68, resources.GetString("Label68.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label68, CType(resources.GetObject("Label68.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label68, resources.GetString("Label68.HelpString"))
        Me.Label68.Name = "Label68"
        Me.HelpProvider1.SetShowHelp(Me.Label68, CType(resources.GetObject("Label68.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label68, resources.GetString("Label68.ToolTip"))
        '
        'GroupBox8
        '
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.GroupBox8.Controls.Add(Me.CheckUpdates_check_NotCheck)
        Me.GroupBox8.Controls.Add(Me.CheckUpdates_check_Build)
        Me.GroupBox8.Controls.Add(Me.CheckUpdates_check_Version)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBox8, resources.GetString("GroupBox8.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBox8, CType(resources.GetObject("GroupBox8.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBox8, resources.GetString("GroupBox8.HelpString"))
        Me.GroupBox8.Name = "GroupBox8"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox8, CType(resources.GetObject("GroupBox8.ShowHelp"), Boolean))
        Me.GroupBox8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox8, resources.GetString("GroupBox8.ToolTip"))
        '
        'CheckUpdates_check_NotCheck
        '
        resources.ApplyResources(Me.CheckUpdates_check_NotCheck, "CheckUpdates_check_NotCheck")
        Me.HelpProvider1.SetHelpKeyword(Me.CheckUpdates_check_NotCheck, resources.GetString("CheckUpdates_check_NotCheck.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CheckUpdates_check_NotCheck, CType(resources.GetObject("CheckUpdates_check_NotCheck.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CheckUpdates_check_NotCheck, resources.GetString("CheckUpdates_check_NotCheck.HelpString"))
        Me.CheckUpdates_check_NotCheck.Name = "CheckUpdates_check_NotCheck"
        Me.HelpProvider1.SetShowHelp(Me.CheckUpdates_check_NotCheck, CType(resources.GetObject("CheckUpdates_check_NotCheck.ShowHelp"), Boolean))
        Me.CheckUpdates_check_NotCheck.TabStop = True
        Me.ToolTip1.SetToolTip(Me.CheckUpdates_check_NotCheck, resources.GetString("CheckUpdates_check_NotCheck.ToolTip"))
        Me.CheckUpdates_check_NotCheck.UseVisualStyleBackColor = True
        '
        'CheckUpdates_check_Build
        '
        resources.ApplyResources(Me.CheckUpdates_check_Build, "CheckUpdates_check_Build")
        Me.HelpProvider1.SetHelpKeyword(Me.CheckUpdates_check_Build, resources.GetString("CheckUpdates_check_Build.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CheckUpdates_check_Build, CType(resources.GetObject("CheckUpdates_check_Build.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CheckUpdates_check_Build, resources.GetString("CheckUpdates_check_Build.HelpString"))
        Me.CheckUpdates_check_Build.Name = "CheckUpdates_check_Build"
        Me.HelpProvider1.SetShowHelp(Me.CheckUpdates_check_Build, CType(resources.GetObject("CheckUpdates_check_Build.ShowHelp"), Boolean))
        Me.CheckUpdates_check_Build.TabStop = True
        Me.ToolTip1.SetToolTip(Me.CheckUpdates_check_Build, resources.GetString("CheckUpdates_check_Build.ToolTip"))
        Me.CheckUpdates_check_Build.UseVisualStyleBackColor = True
        '
        'CheckUpdates_check_Version
        '
        resources.ApplyResources(Me.CheckUpdates_check_Version, "CheckUpdates_check_Version")
        Me.HelpProvider1.SetHelpKeyword(Me.CheckUpdates_check_Version, resources.GetString("CheckUpdates_check_Version.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.CheckUpdates_check_Version, CType(resources.GetObject("CheckUpdates_check_Version.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.CheckUpdates_check_Version, resources.GetString("CheckUpdates_check_Version.HelpString"))
        Me.CheckUpdates_check_Version.Name = "CheckUpdates_check_Version"
        Me.HelpProvider1.SetShowHelp(Me.CheckUpdates_check_Version, CType(resources.GetObject("CheckUpdates_check_Version.ShowHelp"), Boolean))
        Me.CheckUpdates_check_Version.TabStop = True
        Me.ToolTip1.SetToolTip(Me.CheckUpdates_check_Version, resources.GetString("CheckUpdates_check_Version.ToolTip"))
        Me.CheckUpdates_check_Version.UseVisualStyleBackColor = True
        '
        'Panel_Ex_Sharepoint
        '
        resources.ApplyResources(Me.Panel_Ex_Sharepoint, "Panel_Ex_Sharepoint")
        Me.Panel_Ex_Sharepoint.Controls.Add(Me.Panel_TP_Template)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_Ex_Sharepoint, resources.GetString("Panel_Ex_Sharepoint.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_Ex_Sharepoint, CType(resources.GetObject("Panel_Ex_Sharepoint.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_Ex_Sharepoint, resources.GetString("Panel_Ex_Sharepoint.HelpString"))
        Me.Panel_Ex_Sharepoint.Name = "Panel_Ex_Sharepoint"
        Me.HelpProvider1.SetShowHelp(Me.Panel_Ex_Sharepoint, CType(resources.GetObject("Panel_Ex_Sharepoint.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_Ex_Sharepoint, resources.GetString("Panel_Ex_Sharepoint.ToolTip"))
        '
        'GroupBox10
        '
        resources.ApplyResources(Me.GroupBox10, "GroupBox10")
        Me.GroupBox10.Controls.Add(Me.Label39)
        Me.GroupBox10.Controls.Add(Me.cfShortCode)
        Me.GroupBox10.Controls.Add(Me.cfWSS_MainTab)
        Me.GroupBox10.Controls.Add(Me.Label47)
        Me.GroupBox10.Controls.Add(Me.cfNSubProj_MainTab)
        Me.GroupBox10.Controls.Add(Me.Label27)
        Me.GroupBox10.Controls.Add(Me.Label49)
        Me.GroupBox10.Controls.Add(Me.cfTaskEPS_MainTab)
        Me.GroupBox10.Controls.Add(Me.Label28)
        Me.GroupBox10.Controls.Add(Me.cfFullCode)
        Me.GroupBox10.Controls.Add(Me.Label40)
        Me.GroupBox10.Controls.Add(Me.cfProjEPS_MainTab)
        Me.GroupBox10.Controls.Add(Me.cfMinDuration_MainTab)
        Me.GroupBox10.Controls.Add(Me.Label38)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBox10, resources.GetString("GroupBox10.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBox10, CType(resources.GetObject("GroupBox10.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBox10, resources.GetString("GroupBox10.HelpString"))
        Me.GroupBox10.Name = "GroupBox10"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox10, CType(resources.GetObject("GroupBox10.ShowHelp"), Boolean))
        Me.GroupBox10.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox10, resources.GetString("GroupBox10.ToolTip"))
        '
        'Panel_SettingsManage
        '
        resources.ApplyResources(Me.Panel_SettingsManage, "Panel_SettingsManage")
        Me.Panel_SettingsManage.Controls.Add(Me.bTemplateManager)
        Me.Panel_SettingsManage.Controls.Add(Me.user_name)
        Me.Panel_SettingsManage.Controls.Add(Me.Label99)
        Me.Panel_SettingsManage.Controls.Add(Me.Label98)
        Me.Panel_SettingsManage.Controls.Add(Me.select_org)
        Me.Panel_SettingsManage.Controls.Add(Me.GroupBox11)
        Me.Panel_SettingsManage.Controls.Add(Me.UseWebService)
        Me.HelpProvider1.SetHelpKeyword(Me.Panel_SettingsManage, resources.GetString("Panel_SettingsManage.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Panel_SettingsManage, CType(resources.GetObject("Panel_SettingsManage.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Panel_SettingsManage, resources.GetString("Panel_SettingsManage.HelpString"))
        Me.Panel_SettingsManage.Name = "Panel_SettingsManage"
        Me.HelpProvider1.SetShowHelp(Me.Panel_SettingsManage, CType(resources.GetObject("Panel_SettingsManage.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Panel_SettingsManage, resources.GetString("Panel_SettingsManage.ToolTip"))
        '
        'bTemplateManager
        '
        resources.ApplyResources(Me.bTemplateManager, "bTemplateManager")
        Me.HelpProvider1.SetHelpKeyword(Me.bTemplateManager, resources.GetString("bTemplateManager.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.bTemplateManager, CType(resources.GetObject("bTemplateManager.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.bTemplateManager, resources.GetString("bTemplateManager.HelpString"))
        Me.bTemplateManager.Name = "bTemplateManager"
        Me.HelpProvider1.SetShowHelp(Me.bTemplateManager, CType(resources.GetObject("bTemplateManager.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.bTemplateManager, resources.GetString("bTemplateManager.ToolTip"))
        Me.bTemplateManager.UseVisualStyleBackColor = True
        '
        'user_name
        '
        resources.ApplyResources(Me.user_name, "user_name")
        Me.HelpProvider1.SetHelpKeyword(Me.user_name, resources.GetString("user_name.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.user_name, CType(resources.GetObject("user_name.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.user_name, resources.GetString("user_name.HelpString"))
        Me.user_name.Name = "user_name"
        Me.HelpProvider1.SetShowHelp(Me.user_name, CType(resources.GetObject("user_name.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.user_name, resources.GetString("user_name.ToolTip"))
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.HelpProvider1.SetHelpKeyword(Me.Label99, resources.GetString("Label99.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label99, CType(resources.GetObject("Label99.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label99, resources.GetString("Label99.HelpString"))
        Me.Label99.Name = "Label99"
        Me.HelpProvider1.SetShowHelp(Me.Label99, CType(resources.GetObject("Label99.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label99, resources.GetString("Label99.ToolTip"))
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.HelpProvider1.SetHelpKeyword(Me.Label98, resources.GetString("Label98.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label98, CType(resources.GetObject("Label98.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label98, resources.GetString("Label98.HelpString"))
        Me.Label98.Name = "Label98"
        Me.HelpProvider1.SetShowHelp(Me.Label98, CType(resources.GetObject("Label98.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label98, resources.GetString("Label98.ToolTip"))
        '
        'select_org
        '
        resources.ApplyResources(Me.select_org, "select_org")
        Me.select_org.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.select_org.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.select_org, resources.GetString("select_org.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.select_org, CType(resources.GetObject("select_org.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.select_org, resources.GetString("select_org.HelpString"))
        Me.select_org.Name = "select_org"
        Me.HelpProvider1.SetShowHelp(Me.select_org, CType(resources.GetObject("select_org.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.select_org, resources.GetString("select_org.ToolTip"))
        '
        'GroupBox11
        '
        resources.ApplyResources(Me.GroupBox11, "GroupBox11")
        Me.GroupBox11.Controls.Add(Me.delete_settings)
        Me.GroupBox11.Controls.Add(Me.upload_settings)
        Me.GroupBox11.Controls.Add(Me.download_settings)
        Me.GroupBox11.Controls.Add(Me.Settings_List)
        Me.GroupBox11.Controls.Add(Me.Label35)
        Me.GroupBox11.Controls.Add(Me.select_settings)
        Me.HelpProvider1.SetHelpKeyword(Me.GroupBox11, resources.GetString("GroupBox11.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.GroupBox11, CType(resources.GetObject("GroupBox11.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.GroupBox11, resources.GetString("GroupBox11.HelpString"))
        Me.GroupBox11.Name = "GroupBox11"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox11, CType(resources.GetObject("GroupBox11.ShowHelp"), Boolean))
        Me.GroupBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox11, resources.GetString("GroupBox11.ToolTip"))
        '
        'delete_settings
        '
        resources.ApplyResources(Me.delete_settings, "delete_settings")
        Me.HelpProvider1.SetHelpKeyword(Me.delete_settings, resources.GetString("delete_settings.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.delete_settings, CType(resources.GetObject("delete_settings.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.delete_settings, resources.GetString("delete_settings.HelpString"))
        Me.delete_settings.Name = "delete_settings"
        Me.HelpProvider1.SetShowHelp(Me.delete_settings, CType(resources.GetObject("delete_settings.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.delete_settings, resources.GetString("delete_settings.ToolTip"))
        Me.delete_settings.UseVisualStyleBackColor = True
        '
        'upload_settings
        '
        resources.ApplyResources(Me.upload_settings, "upload_settings")
        Me.HelpProvider1.SetHelpKeyword(Me.upload_settings, resources.GetString("upload_settings.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.upload_settings, CType(resources.GetObject("upload_settings.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.upload_settings, resources.GetString("upload_settings.HelpString"))
        Me.upload_settings.Name = "upload_settings"
        Me.HelpProvider1.SetShowHelp(Me.upload_settings, CType(resources.GetObject("upload_settings.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.upload_settings, resources.GetString("upload_settings.ToolTip"))
        Me.upload_settings.UseVisualStyleBackColor = True
        '
        'download_settings
        '
        resources.ApplyResources(Me.download_settings, "download_settings")
        Me.HelpProvider1.SetHelpKeyword(Me.download_settings, resources.GetString("download_settings.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.download_settings, CType(resources.GetObject("download_settings.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.download_settings, resources.GetString("download_settings.HelpString"))
        Me.download_settings.Name = "download_settings"
        Me.HelpProvider1.SetShowHelp(Me.download_settings, CType(resources.GetObject("download_settings.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.download_settings, resources.GetString("download_settings.ToolTip"))
        Me.download_settings.UseVisualStyleBackColor = True
        '
        'Settings_List
        '
        resources.ApplyResources(Me.Settings_List, "Settings_List")
        Me.Settings_List.AllowDrop = True
        Me.Settings_List.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader, Me.ColumnHeader1})
        Me.HelpProvider1.SetHelpKeyword(Me.Settings_List, resources.GetString("Settings_List.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Settings_List, CType(resources.GetObject("Settings_List.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Settings_List, resources.GetString("Settings_List.HelpString"))
        Me.Settings_List.Name = "Settings_List"
        Me.HelpProvider1.SetShowHelp(Me.Settings_List, CType(resources.GetObject("Settings_List.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Settings_List, resources.GetString("Settings_List.ToolTip"))
        Me.Settings_List.UseCompatibleStateImageBehavior = False
        Me.Settings_List.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader
        '
        resources.ApplyResources(Me.ColumnHeader, "ColumnHeader")
        '
        'ColumnHeader1
        '
        resources.ApplyResources(Me.ColumnHeader1, "ColumnHeader1")
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.HelpProvider1.SetHelpKeyword(Me.Label35, resources.GetString("Label35.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.Label35, CType(resources.GetObject("Label35.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.Label35, resources.GetString("Label35.HelpString"))
        Me.Label35.Name = "Label35"
        Me.HelpProvider1.SetShowHelp(Me.Label35, CType(resources.GetObject("Label35.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.Label35, resources.GetString("Label35.ToolTip"))
        '
        'select_settings
        '
        resources.ApplyResources(Me.select_settings, "select_settings")
        Me.select_settings.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.select_settings.FormattingEnabled = True
        Me.HelpProvider1.SetHelpKeyword(Me.select_settings, resources.GetString("select_settings.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.select_settings, CType(resources.GetObject("select_settings.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.select_settings, resources.GetString("select_settings.HelpString"))
        Me.select_settings.Name = "select_settings"
        Me.HelpProvider1.SetShowHelp(Me.select_settings, CType(resources.GetObject("select_settings.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.select_settings, resources.GetString("select_settings.ToolTip"))
        '
        'UseWebService
        '
        resources.ApplyResources(Me.UseWebService, "UseWebService")
        Me.HelpProvider1.SetHelpKeyword(Me.UseWebService, resources.GetString("UseWebService.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me.UseWebService, CType(resources.GetObject("UseWebService.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me.UseWebService, resources.GetString("UseWebService.HelpString"))
        Me.UseWebService.Name = "UseWebService"
        Me.HelpProvider1.SetShowHelp(Me.UseWebService, CType(resources.GetObject("UseWebService.ShowHelp"), Boolean))
        Me.ToolTip1.SetToolTip(Me.UseWebService, resources.GetString("UseWebService.ToolTip"))
        Me.UseWebService.UseVisualStyleBackColor = True
        '
        'HelpProvider1
        '
        resources.ApplyResources(Me.HelpProvider1, "HelpProvider1")
        '
        'SyncFolderBrowserDialog
        '
        resources.ApplyResources(Me.SyncFolderBrowserDialog, "SyncFolderBrowserDialog")
        '
        'TPSettings
        '
        Me.AcceptButton = Me.OkButton
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel_SQL)
        Me.Controls.Add(Me.Panel_About)
        Me.Controls.Add(Me.Panel_TP_SubProj)
        Me.Controls.Add(Me.Panel_Ex_Sharepoint)
        Me.Controls.Add(Me.Panel_SettingsManage)
        Me.Controls.Add(Me.Panel_TP_CF)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.Panel_Ex_Sky)
        Me.Controls.Add(Me.Panel_OptimizeTemplates)
        Me.Controls.Add(Me.Panel_Updates)
        Me.Controls.Add(Me.Panel_Transfer_Templates)
        Me.Controls.Add(Me.saveLocallyButton)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TPLinkLabel)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.CnlButton)
        Me.Controls.Add(Me.OkButton)
        Me.Controls.Add(Me.Panel_Unused)
        Me.Controls.Add(Me.Panel_Deliverables)
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpKeyword(Me, resources.GetString("$this.HelpKeyword"))
        Me.HelpProvider1.SetHelpNavigator(Me, CType(resources.GetObject("$this.HelpNavigator"), System.Windows.Forms.HelpNavigator))
        Me.HelpProvider1.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TPSettings"
        Me.HelpProvider1.SetShowHelp(Me, CType(resources.GetObject("$this.ShowHelp"), Boolean))
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.ToolTip1.SetToolTip(Me, resources.GetString("$this.ToolTip"))
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel_TP_SubProj.ResumeLayout(False)
        Me.Panel_TP_SubProj.PerformLayout()
        Me.Panel_TP_Template.ResumeLayout(False)
        Me.Panel_TP_Template.PerformLayout()
        Me.Panel_TP_CF.ResumeLayout(False)
        Me.Panel_TP_CF.PerformLayout()
        Me.Panel_SQL.ResumeLayout(False)
        Me.Panel_SQL.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel_Transfer_Templates.ResumeLayout(False)
        Me.Panel_Transfer_Templates.PerformLayout()
        Me.Panel_OptimizeTemplates.ResumeLayout(False)
        Me.Panel_OptimizeTemplates.PerformLayout()
        CType(Me.LocalCopyesOfEnterpriseResFields, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocalCopyesOfEnterpriseFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_About.ResumeLayout(False)
        Me.Panel_About.PerformLayout()
        Me.Panel_Ex_Sky.ResumeLayout(False)
        Me.skyDriveGroup.ResumeLayout(False)
        Me.skyDriveGroup.PerformLayout()
        Me.Panel_Unused.ResumeLayout(False)
        Me.Panel_Unused.PerformLayout()
        Me.Panel_Deliverables.ResumeLayout(False)
        Me.Panel_Deliverables.PerformLayout()
        Me.Panel_Updates.ResumeLayout(False)
        Me.Panel_Updates.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.Panel_Ex_Sharepoint.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Panel_SettingsManage.ResumeLayout(False)
        Me.Panel_SettingsManage.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
