Partial Class CreateExcelSchema
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreateExcelSchema))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.fieldsView = New System.Data.DataView
        Me.selectedFieldsView = New System.Data.DataView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel
        Me.Label1 = New System.Windows.Forms.Label
        Me.schemaName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.taskEntityDescription = New System.Windows.Forms.RichTextBox
        Me.cloudsCompatibility = New System.Windows.Forms.CheckBox
        Me.cbMoveToArchive = New System.Windows.Forms.CheckBox
        Me.ByRequest = New System.Windows.Forms.CheckBox
        Me.tpReport = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel
        Me.cbIsReport = New System.Windows.Forms.CheckBox
        Me.cbReportType = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cbForVisualTables = New System.Windows.Forms.CheckBox
        Me.levelHierarchy = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.cbAddNumberTask = New System.Windows.Forms.CheckBox
        Me.cbAddResField = New System.Windows.Forms.CheckBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel
        Me.subfolderName = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.nudBootPriority = New System.Windows.Forms.NumericUpDown
        Me.needResourceReport = New System.Windows.Forms.RadioButton
        Me.needGroupReport = New System.Windows.Forms.RadioButton
        Me.rbFullForm = New System.Windows.Forms.RadioButton
        Me.groupFieldName = New System.Windows.Forms.TextBox
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.DownButton = New System.Windows.Forms.Button
        Me.bFormulaEditor = New System.Windows.Forms.Button
        Me.UpButton = New System.Windows.Forms.Button
        Me.gbSynchMode = New System.Windows.Forms.GroupBox
        Me.loadNew = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.removeFieldButton = New System.Windows.Forms.Button
        Me.addFieldButton = New System.Windows.Forms.Button
        Me.selectedFieldsGridView = New System.Windows.Forms.DataGridView
        Me.selectedFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selectedFieldLocalName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.FieldAlias = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Formula = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.selectedFieldToLoad = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.Accumulative = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colReplicate = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.colDistribution = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.SummaryRow = New System.Windows.Forms.DataGridViewComboBoxColumn
        Me.Ord = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.showROFields = New System.Windows.Forms.CheckBox
        Me.cbTimeVisible = New System.Windows.Forms.CheckBox
        Me.gb1FIlterFileds = New System.Windows.Forms.GroupBox
        Me.fieldType_All = New System.Windows.Forms.RadioButton
        Me.fieldType_Cost = New System.Windows.Forms.RadioButton
        Me.fieldType_Date = New System.Windows.Forms.RadioButton
        Me.fieldType_Duration = New System.Windows.Forms.RadioButton
        Me.fieldType_Finish = New System.Windows.Forms.RadioButton
        Me.fieldType_Flag = New System.Windows.Forms.RadioButton
        Me.fieldType_Notes = New System.Windows.Forms.RadioButton
        Me.fieldType_Number = New System.Windows.Forms.RadioButton
        Me.fieldType_Other = New System.Windows.Forms.RadioButton
        Me.fieldType_OutlineCode = New System.Windows.Forms.RadioButton
        Me.fieldType_Percent = New System.Windows.Forms.RadioButton
        Me.fieldType_Start = New System.Windows.Forms.RadioButton
        Me.fieldType_Text = New System.Windows.Forms.RadioButton
        Me.fieldType_Work = New System.Windows.Forms.RadioButton
        Me.fieldsGridView = New System.Windows.Forms.DataGridView
        Me.FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LocalFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel
        Me.moreFiltersButton = New System.Windows.Forms.Button
        Me.taskFilter = New System.Windows.Forms.ComboBox
        Me.needTaskFilter = New System.Windows.Forms.CheckBox
        Me.showDetalisation = New System.Windows.Forms.CheckBox
        Me.cbDontPublishCompleated = New System.Windows.Forms.CheckBox
        Me.cbPublishNewOnly = New System.Windows.Forms.CheckBox
        Me.detGroup = New System.Windows.Forms.GroupBox
        Me.fixedDetSize = New System.Windows.Forms.TextBox
        Me.freeDet = New System.Windows.Forms.RadioButton
        Me.fixedDet = New System.Windows.Forms.RadioButton
        Me.gpMultipleForms = New System.Windows.Forms.GroupBox
        Me.lbHelpATPl = New System.Windows.Forms.Label
        Me.bCreateFormNameFormula = New System.Windows.Forms.Button
        Me.tbFormNameFormula = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel
        Me.Label6 = New System.Windows.Forms.Label
        Me.numOfNewAssignColumns = New System.Windows.Forms.NumericUpDown
        Me.ResColumnGroup = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel
        Me.showResColumns = New System.Windows.Forms.CheckBox
        Me.resCodeAsHeader = New System.Windows.Forms.CheckBox
        Me.resColumnGroupFilter = New System.Windows.Forms.ComboBox
        Me.UseResGroupFilter = New System.Windows.Forms.CheckBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.resColumnsDataType = New System.Windows.Forms.ComboBox
        Me.cbDuringPeriodEntire = New System.Windows.Forms.CheckBox
        Me.cbNeedResourceFilter = New System.Windows.Forms.CheckBox
        Me.cbResFilterList = New System.Windows.Forms.ComboBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.cbRemainWork = New System.Windows.Forms.CheckBox
        Me.cbTaskCompletionStatus = New System.Windows.Forms.CheckBox
        Me.TSDGroup4 = New System.Windows.Forms.GroupBox
        Me.useIncomeRes = New System.Windows.Forms.CheckBox
        Me.IncomeGroupBox = New System.Windows.Forms.ComboBox
        Me.resGroupBtn = New System.Windows.Forms.RadioButton
        Me.resourceBtn = New System.Windows.Forms.RadioButton
        Me.resourceBox = New System.Windows.Forms.ComboBox
        Me.resGroupBox = New System.Windows.Forms.ComboBox
        Me.showTSData = New System.Windows.Forms.RadioButton
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.TSDGroup1 = New System.Windows.Forms.GroupBox
        Me.showBalance = New System.Windows.Forms.CheckBox
        Me.showTurnover = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.planDataType = New System.Windows.Forms.ComboBox
        Me.showComment = New System.Windows.Forms.CheckBox
        Me.showDeviation = New System.Windows.Forms.CheckBox
        Me.showFact = New System.Windows.Forms.CheckBox
        Me.TSDGroup2 = New System.Windows.Forms.GroupBox
        Me.btOpenPeriods = New System.Windows.Forms.Button
        Me.currentPeriod = New System.Windows.Forms.RadioButton
        Me.customPeriod = New System.Windows.Forms.RadioButton
        Me.entireProject = New System.Windows.Forms.RadioButton
        Me.periodFinish = New System.Windows.Forms.DateTimePicker
        Me.periodStart = New System.Windows.Forms.DateTimePicker
        Me.TSDGroup3 = New System.Windows.Forms.GroupBox
        Me.dimension_day = New System.Windows.Forms.RadioButton
        Me.dimension_week = New System.Windows.Forms.RadioButton
        Me.dimension_month = New System.Windows.Forms.RadioButton
        Me.discountRate = New System.Windows.Forms.TextBox
        Me.discountRateLabel = New System.Windows.Forms.Label
        Me.showFin = New System.Windows.Forms.CheckBox
        Me.tpDesign = New System.Windows.Forms.TabPage
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel
        Me.useTemplate = New System.Windows.Forms.CheckBox
        Me.templatePath = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.tbColorSumTask = New System.Windows.Forms.TextBox
        Me.tbColorOtherField = New System.Windows.Forms.TextBox
        Me.tbColorFactField = New System.Windows.Forms.TextBox
        Me.bColorSumTask = New System.Windows.Forms.Button
        Me.bColorFactField = New System.Windows.Forms.Button
        Me.bColorOtherField = New System.Windows.Forms.Button
        Me.selectTemplateButton = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.tbColorExcludedDay = New System.Windows.Forms.TextBox
        Me.bColorExcludedDay = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.tbColorResourceFact = New System.Windows.Forms.TextBox
        Me.bColorResourceFact = New System.Windows.Forms.Button
        Me.synchCodeView = New System.Data.DataView
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.fieldsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selectedFieldsView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.tpReport.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        CType(Me.levelHierarchy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.nudBootPriority, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        Me.gbSynchMode.SuspendLayout()
        CType(Me.selectedFieldsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb1FIlterFileds.SuspendLayout()
        CType(Me.fieldsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.detGroup.SuspendLayout()
        Me.gpMultipleForms.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.numOfNewAssignColumns, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ResColumnGroup.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TSDGroup4.SuspendLayout()
        Me.TSDGroup1.SuspendLayout()
        Me.TSDGroup2.SuspendLayout()
        Me.TSDGroup3.SuspendLayout()
        Me.tpDesign.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.synchCodeView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'fieldsView
        '
        Me.fieldsView.AllowDelete = False
        Me.fieldsView.AllowEdit = False
        Me.fieldsView.AllowNew = False
        Me.fieldsView.ApplyDefaultSort = True
        '
        'selectedFieldsView
        '
        Me.selectedFieldsView.AllowNew = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Green Back.png")
        Me.ImageList1.Images.SetKeyName(1, "Green Down.png")
        Me.ImageList1.Images.SetKeyName(2, "Green Forward.png")
        Me.ImageList1.Images.SetKeyName(3, "Green Up.png")
        Me.ImageList1.Images.SetKeyName(4, "Navigation Down.png")
        Me.ImageList1.Images.SetKeyName(5, "Navigation Up.png")
        Me.ImageList1.Images.SetKeyName(6, "Symbol Add.png")
        Me.ImageList1.Images.SetKeyName(7, "Symbol Add 2.png")
        Me.ImageList1.Images.SetKeyName(8, "Symbol Delete.png")
        Me.ImageList1.Images.SetKeyName(9, "Symbol Delete 2.png")
        Me.ImageList1.Images.SetKeyName(10, "Symbol Up.png")
        Me.ImageList1.Images.SetKeyName(11, "FormulaEditor.png")
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.tpReport)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.tpDesign)
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.TableLayoutPanel3)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        resources.ApplyResources(Me.TableLayoutPanel3, "TableLayoutPanel3")
        Me.TableLayoutPanel3.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.schemaName, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.taskEntityDescription, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.cloudsCompatibility, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.cbMoveToArchive, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.ByRequest, 0, 7)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label1, 3)
        Me.Label1.Name = "Label1"
        '
        'schemaName
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.schemaName, 3)
        resources.ApplyResources(Me.schemaName, "schemaName")
        Me.schemaName.Name = "schemaName"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.TableLayoutPanel3.SetColumnSpan(Me.Label3, 3)
        Me.Label3.Name = "Label3"
        '
        'taskEntityDescription
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.taskEntityDescription, 3)
        resources.ApplyResources(Me.taskEntityDescription, "taskEntityDescription")
        Me.taskEntityDescription.Name = "taskEntityDescription"
        '
        'cloudsCompatibility
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.cloudsCompatibility, 3)
        resources.ApplyResources(Me.cloudsCompatibility, "cloudsCompatibility")
        Me.cloudsCompatibility.Name = "cloudsCompatibility"
        Me.cloudsCompatibility.UseVisualStyleBackColor = True
        '
        'cbMoveToArchive
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.cbMoveToArchive, 2)
        resources.ApplyResources(Me.cbMoveToArchive, "cbMoveToArchive")
        Me.cbMoveToArchive.Name = "cbMoveToArchive"
        Me.cbMoveToArchive.UseVisualStyleBackColor = True
        '
        'ByRequest
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.ByRequest, 3)
        resources.ApplyResources(Me.ByRequest, "ByRequest")
        Me.ByRequest.Name = "ByRequest"
        Me.ByRequest.UseVisualStyleBackColor = True
        '
        'tpReport
        '
        Me.tpReport.Controls.Add(Me.TableLayoutPanel8)
        resources.ApplyResources(Me.tpReport, "tpReport")
        Me.tpReport.Name = "tpReport"
        Me.tpReport.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        resources.ApplyResources(Me.TableLayoutPanel8, "TableLayoutPanel8")
        Me.TableLayoutPanel8.Controls.Add(Me.cbIsReport, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.cbReportType, 1, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.Label7, 0, 2)
        Me.TableLayoutPanel8.Controls.Add(Me.cbForVisualTables, 0, 1)
        Me.TableLayoutPanel8.Controls.Add(Me.levelHierarchy, 2, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.Label10, 0, 3)
        Me.TableLayoutPanel8.Controls.Add(Me.cbAddNumberTask, 0, 4)
        Me.TableLayoutPanel8.Controls.Add(Me.cbAddResField, 0, 5)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        '
        'cbIsReport
        '
        resources.ApplyResources(Me.cbIsReport, "cbIsReport")
        Me.cbIsReport.Name = "cbIsReport"
        Me.cbIsReport.UseVisualStyleBackColor = True
        '
        'cbReportType
        '
        Me.TableLayoutPanel8.SetColumnSpan(Me.cbReportType, 3)
        resources.ApplyResources(Me.cbReportType, "cbReportType")
        Me.cbReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbReportType.FormattingEnabled = True
        Me.cbReportType.Name = "cbReportType"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'cbForVisualTables
        '
        resources.ApplyResources(Me.cbForVisualTables, "cbForVisualTables")
        Me.TableLayoutPanel8.SetColumnSpan(Me.cbForVisualTables, 2)
        Me.cbForVisualTables.Name = "cbForVisualTables"
        Me.cbForVisualTables.UseVisualStyleBackColor = True
        '
        'levelHierarchy
        '
        Me.TableLayoutPanel8.SetColumnSpan(Me.levelHierarchy, 2)
        Me.levelHierarchy.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.levelHierarchy, "levelHierarchy")
        Me.levelHierarchy.Name = "levelHierarchy"
        Me.levelHierarchy.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.TableLayoutPanel8.SetColumnSpan(Me.Label10, 2)
        Me.Label10.Name = "Label10"
        '
        'cbAddNumberTask
        '
        resources.ApplyResources(Me.cbAddNumberTask, "cbAddNumberTask")
        Me.TableLayoutPanel8.SetColumnSpan(Me.cbAddNumberTask, 2)
        Me.cbAddNumberTask.Name = "cbAddNumberTask"
        Me.cbAddNumberTask.UseVisualStyleBackColor = True
        '
        'cbAddResField
        '
        resources.ApplyResources(Me.cbAddResField, "cbAddResField")
        Me.TableLayoutPanel8.SetColumnSpan(Me.cbAddResField, 4)
        Me.cbAddResField.Name = "cbAddResField"
        Me.cbAddResField.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.TableLayoutPanel4)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        resources.ApplyResources(Me.TableLayoutPanel4, "TableLayoutPanel4")
        Me.TableLayoutPanel4.Controls.Add(Me.subfolderName, 1, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label11, 0, 3)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 0, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.nudBootPriority, 1, 4)
        Me.TableLayoutPanel4.Controls.Add(Me.needResourceReport, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.needGroupReport, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.rbFullForm, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.groupFieldName, 3, 1)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        '
        'subfolderName
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.subfolderName, 3)
        resources.ApplyResources(Me.subfolderName, "subfolderName")
        Me.subfolderName.Name = "subfolderName"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'nudBootPriority
        '
        resources.ApplyResources(Me.nudBootPriority, "nudBootPriority")
        Me.nudBootPriority.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.nudBootPriority.Name = "nudBootPriority"
        Me.nudBootPriority.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'needResourceReport
        '
        resources.ApplyResources(Me.needResourceReport, "needResourceReport")
        Me.TableLayoutPanel4.SetColumnSpan(Me.needResourceReport, 5)
        Me.needResourceReport.Name = "needResourceReport"
        Me.needResourceReport.UseVisualStyleBackColor = True
        '
        'needGroupReport
        '
        resources.ApplyResources(Me.needGroupReport, "needGroupReport")
        Me.TableLayoutPanel4.SetColumnSpan(Me.needGroupReport, 3)
        Me.needGroupReport.Name = "needGroupReport"
        Me.needGroupReport.UseVisualStyleBackColor = True
        '
        'rbFullForm
        '
        resources.ApplyResources(Me.rbFullForm, "rbFullForm")
        Me.rbFullForm.Checked = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.rbFullForm, 5)
        Me.rbFullForm.Name = "rbFullForm"
        Me.rbFullForm.TabStop = True
        Me.rbFullForm.UseVisualStyleBackColor = True
        '
        'groupFieldName
        '
        resources.ApplyResources(Me.groupFieldName, "groupFieldName")
        Me.groupFieldName.Name = "groupFieldName"
        '
        'TabPage7
        '
        resources.ApplyResources(Me.TabPage7, "TabPage7")
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TableLayoutPanel9)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel9
        '
        resources.ApplyResources(Me.TableLayoutPanel9, "TableLayoutPanel9")
        Me.TableLayoutPanel9.Controls.Add(Me.CheckBox2, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.DownButton, 0, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.bFormulaEditor, 3, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.UpButton, 0, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.gbSynchMode, 4, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.removeFieldButton, 0, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.addFieldButton, 2, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.selectedFieldsGridView, 1, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Label12, 1, 11)
        Me.TableLayoutPanel9.Controls.Add(Me.Label18, 1, 12)
        Me.TableLayoutPanel9.Controls.Add(Me.showROFields, 4, 2)
        Me.TableLayoutPanel9.Controls.Add(Me.cbTimeVisible, 4, 3)
        Me.TableLayoutPanel9.Controls.Add(Me.gb1FIlterFileds, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.fieldsGridView, 2, 0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        '
        'CheckBox2
        '
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'DownButton
        '
        resources.ApplyResources(Me.DownButton, "DownButton")
        Me.DownButton.ImageList = Me.ImageList1
        Me.DownButton.Name = "DownButton"
        Me.DownButton.UseVisualStyleBackColor = True
        '
        'bFormulaEditor
        '
        resources.ApplyResources(Me.bFormulaEditor, "bFormulaEditor")
        Me.bFormulaEditor.ImageList = Me.ImageList1
        Me.bFormulaEditor.Name = "bFormulaEditor"
        Me.bFormulaEditor.UseVisualStyleBackColor = True
        '
        'UpButton
        '
        resources.ApplyResources(Me.UpButton, "UpButton")
        Me.UpButton.ImageList = Me.ImageList1
        Me.UpButton.Name = "UpButton"
        Me.UpButton.UseVisualStyleBackColor = True
        '
        'gbSynchMode
        '
        Me.gbSynchMode.Controls.Add(Me.loadNew)
        Me.gbSynchMode.Controls.Add(Me.Label9)
        resources.ApplyResources(Me.gbSynchMode, "gbSynchMode")
        Me.gbSynchMode.Name = "gbSynchMode"
        Me.gbSynchMode.TabStop = False
        '
        'loadNew
        '
        resources.ApplyResources(Me.loadNew, "loadNew")
        Me.loadNew.Name = "loadNew"
        Me.loadNew.UseVisualStyleBackColor = True
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'removeFieldButton
        '
        resources.ApplyResources(Me.removeFieldButton, "removeFieldButton")
        Me.removeFieldButton.ImageList = Me.ImageList1
        Me.removeFieldButton.Name = "removeFieldButton"
        Me.removeFieldButton.UseVisualStyleBackColor = True
        '
        'addFieldButton
        '
        resources.ApplyResources(Me.addFieldButton, "addFieldButton")
        Me.addFieldButton.ImageList = Me.ImageList1
        Me.addFieldButton.Name = "addFieldButton"
        Me.addFieldButton.UseVisualStyleBackColor = True
        '
        'selectedFieldsGridView
        '
        Me.selectedFieldsGridView.AllowUserToAddRows = False
        Me.selectedFieldsGridView.AutoGenerateColumns = False
        Me.selectedFieldsGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.selectedFieldsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.selectedFieldsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.selectedFieldName, Me.selectedFieldLocalName, Me.FieldAlias, Me.Formula, Me.selectedFieldToLoad, Me.Accumulative, Me.colReplicate, Me.colDistribution, Me.SummaryRow, Me.Ord})
        Me.TableLayoutPanel9.SetColumnSpan(Me.selectedFieldsGridView, 4)
        Me.selectedFieldsGridView.DataSource = Me.selectedFieldsView
        resources.ApplyResources(Me.selectedFieldsGridView, "selectedFieldsGridView")
        Me.selectedFieldsGridView.Name = "selectedFieldsGridView"
        Me.selectedFieldsGridView.RowHeadersVisible = False
        Me.TableLayoutPanel9.SetRowSpan(Me.selectedFieldsGridView, 5)
        '
        'selectedFieldName
        '
        Me.selectedFieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.selectedFieldName.DataPropertyName = "Name"
        resources.ApplyResources(Me.selectedFieldName, "selectedFieldName")
        Me.selectedFieldName.Name = "selectedFieldName"
        Me.selectedFieldName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'selectedFieldLocalName
        '
        Me.selectedFieldLocalName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.selectedFieldLocalName.DataPropertyName = "LocalName"
        resources.ApplyResources(Me.selectedFieldLocalName, "selectedFieldLocalName")
        Me.selectedFieldLocalName.Name = "selectedFieldLocalName"
        Me.selectedFieldLocalName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'FieldAlias
        '
        Me.FieldAlias.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FieldAlias.DataPropertyName = "Alias"
        resources.ApplyResources(Me.FieldAlias, "FieldAlias")
        Me.FieldAlias.Name = "FieldAlias"
        Me.FieldAlias.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Formula
        '
        Me.Formula.DataPropertyName = "Formula"
        resources.ApplyResources(Me.Formula, "Formula")
        Me.Formula.Name = "Formula"
        '
        'selectedFieldToLoad
        '
        Me.selectedFieldToLoad.DataPropertyName = "Load"
        resources.ApplyResources(Me.selectedFieldToLoad, "selectedFieldToLoad")
        Me.selectedFieldToLoad.Name = "selectedFieldToLoad"
        '
        'Accumulative
        '
        Me.Accumulative.DataPropertyName = "Accumulative"
        resources.ApplyResources(Me.Accumulative, "Accumulative")
        Me.Accumulative.Name = "Accumulative"
        Me.Accumulative.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Accumulative.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'colReplicate
        '
        Me.colReplicate.DataPropertyName = "Replicate"
        resources.ApplyResources(Me.colReplicate, "colReplicate")
        Me.colReplicate.Name = "colReplicate"
        '
        'colDistribution
        '
        Me.colDistribution.DataPropertyName = "Distribution"
        resources.ApplyResources(Me.colDistribution, "colDistribution")
        Me.colDistribution.Name = "colDistribution"
        '
        'SummaryRow
        '
        Me.SummaryRow.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SummaryRow.DataPropertyName = "SummaryRows"
        resources.ApplyResources(Me.SummaryRow, "SummaryRow")
        Me.SummaryRow.Items.AddRange(New Object() {"Пропустить", "Загрузить", "На задачу для итогов"})
        Me.SummaryRow.Name = "SummaryRow"
        '
        'Ord
        '
        Me.Ord.DataPropertyName = "Ord"
        resources.ApplyResources(Me.Ord, "Ord")
        Me.Ord.Name = "Ord"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.TableLayoutPanel9.SetColumnSpan(Me.Label12, 4)
        Me.Label12.Name = "Label12"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.TableLayoutPanel9.SetColumnSpan(Me.Label18, 4)
        Me.Label18.Name = "Label18"
        '
        'showROFields
        '
        resources.ApplyResources(Me.showROFields, "showROFields")
        Me.showROFields.Name = "showROFields"
        Me.showROFields.UseVisualStyleBackColor = True
        '
        'cbTimeVisible
        '
        resources.ApplyResources(Me.cbTimeVisible, "cbTimeVisible")
        Me.cbTimeVisible.Name = "cbTimeVisible"
        Me.cbTimeVisible.UseVisualStyleBackColor = True
        '
        'gb1FIlterFileds
        '
        Me.TableLayoutPanel9.SetColumnSpan(Me.gb1FIlterFileds, 2)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_All)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Cost)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Date)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Duration)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Finish)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Flag)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Notes)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Number)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Other)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_OutlineCode)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Percent)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Start)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Text)
        Me.gb1FIlterFileds.Controls.Add(Me.fieldType_Work)
        resources.ApplyResources(Me.gb1FIlterFileds, "gb1FIlterFileds")
        Me.gb1FIlterFileds.Name = "gb1FIlterFileds"
        Me.TableLayoutPanel9.SetRowSpan(Me.gb1FIlterFileds, 5)
        Me.gb1FIlterFileds.TabStop = False
        '
        'fieldType_All
        '
        resources.ApplyResources(Me.fieldType_All, "fieldType_All")
        Me.fieldType_All.Checked = True
        Me.fieldType_All.Name = "fieldType_All"
        Me.fieldType_All.TabStop = True
        Me.fieldType_All.UseVisualStyleBackColor = True
        '
        'fieldType_Cost
        '
        resources.ApplyResources(Me.fieldType_Cost, "fieldType_Cost")
        Me.fieldType_Cost.Name = "fieldType_Cost"
        Me.fieldType_Cost.UseVisualStyleBackColor = True
        '
        'fieldType_Date
        '
        resources.ApplyResources(Me.fieldType_Date, "fieldType_Date")
        Me.fieldType_Date.Name = "fieldType_Date"
        Me.fieldType_Date.UseVisualStyleBackColor = True
        '
        'fieldType_Duration
        '
        resources.ApplyResources(Me.fieldType_Duration, "fieldType_Duration")
        Me.fieldType_Duration.Name = "fieldType_Duration"
        Me.fieldType_Duration.UseVisualStyleBackColor = True
        '
        'fieldType_Finish
        '
        resources.ApplyResources(Me.fieldType_Finish, "fieldType_Finish")
        Me.fieldType_Finish.Name = "fieldType_Finish"
        Me.fieldType_Finish.UseVisualStyleBackColor = True
        '
        'fieldType_Flag
        '
        resources.ApplyResources(Me.fieldType_Flag, "fieldType_Flag")
        Me.fieldType_Flag.Name = "fieldType_Flag"
        Me.fieldType_Flag.UseVisualStyleBackColor = True
        '
        'fieldType_Notes
        '
        resources.ApplyResources(Me.fieldType_Notes, "fieldType_Notes")
        Me.fieldType_Notes.Name = "fieldType_Notes"
        Me.fieldType_Notes.TabStop = True
        Me.fieldType_Notes.UseVisualStyleBackColor = True
        '
        'fieldType_Number
        '
        resources.ApplyResources(Me.fieldType_Number, "fieldType_Number")
        Me.fieldType_Number.Name = "fieldType_Number"
        Me.fieldType_Number.UseVisualStyleBackColor = True
        '
        'fieldType_Other
        '
        resources.ApplyResources(Me.fieldType_Other, "fieldType_Other")
        Me.fieldType_Other.Name = "fieldType_Other"
        Me.fieldType_Other.UseVisualStyleBackColor = True
        '
        'fieldType_OutlineCode
        '
        resources.ApplyResources(Me.fieldType_OutlineCode, "fieldType_OutlineCode")
        Me.fieldType_OutlineCode.Name = "fieldType_OutlineCode"
        Me.fieldType_OutlineCode.UseVisualStyleBackColor = True
        '
        'fieldType_Percent
        '
        resources.ApplyResources(Me.fieldType_Percent, "fieldType_Percent")
        Me.fieldType_Percent.Name = "fieldType_Percent"
        Me.fieldType_Percent.UseVisualStyleBackColor = True
        '
        'fieldType_Start
        '
        resources.ApplyResources(Me.fieldType_Start, "fieldType_Start")
        Me.fieldType_Start.Name = "fieldType_Start"
        Me.fieldType_Start.UseVisualStyleBackColor = True
        '
        'fieldType_Text
        '
        resources.ApplyResources(Me.fieldType_Text, "fieldType_Text")
        Me.fieldType_Text.Name = "fieldType_Text"
        Me.fieldType_Text.UseVisualStyleBackColor = True
        '
        'fieldType_Work
        '
        resources.ApplyResources(Me.fieldType_Work, "fieldType_Work")
        Me.fieldType_Work.Name = "fieldType_Work"
        Me.fieldType_Work.TabStop = True
        Me.fieldType_Work.UseVisualStyleBackColor = True
        '
        'fieldsGridView
        '
        Me.fieldsGridView.AllowUserToAddRows = False
        Me.fieldsGridView.AllowUserToDeleteRows = False
        Me.fieldsGridView.AutoGenerateColumns = False
        Me.fieldsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FieldName, Me.LocalFieldName, Me.DisplayName})
        Me.TableLayoutPanel9.SetColumnSpan(Me.fieldsGridView, 2)
        Me.fieldsGridView.DataSource = Me.fieldsView
        resources.ApplyResources(Me.fieldsGridView, "fieldsGridView")
        Me.fieldsGridView.Name = "fieldsGridView"
        Me.fieldsGridView.ReadOnly = True
        Me.fieldsGridView.RowHeadersVisible = False
        Me.TableLayoutPanel9.SetRowSpan(Me.fieldsGridView, 5)
        '
        'FieldName
        '
        Me.FieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FieldName.DataPropertyName = "Name"
        resources.ApplyResources(Me.FieldName, "FieldName")
        Me.FieldName.Name = "FieldName"
        Me.FieldName.ReadOnly = True
        '
        'LocalFieldName
        '
        Me.LocalFieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.LocalFieldName.DataPropertyName = "LocalName"
        resources.ApplyResources(Me.LocalFieldName, "LocalFieldName")
        Me.LocalFieldName.Name = "LocalFieldName"
        Me.LocalFieldName.ReadOnly = True
        '
        'DisplayName
        '
        Me.DisplayName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        resources.ApplyResources(Me.DisplayName, "DisplayName")
        Me.DisplayName.Name = "DisplayName"
        Me.DisplayName.ReadOnly = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.TableLayoutPanel5)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        resources.ApplyResources(Me.TableLayoutPanel5, "TableLayoutPanel5")
        Me.TableLayoutPanel5.Controls.Add(Me.moreFiltersButton, 3, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.taskFilter, 2, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.needTaskFilter, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.showDetalisation, 0, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.cbDontPublishCompleated, 1, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.cbPublishNewOnly, 1, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.detGroup, 1, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.gpMultipleForms, 2, 5)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        '
        'moreFiltersButton
        '
        resources.ApplyResources(Me.moreFiltersButton, "moreFiltersButton")
        Me.moreFiltersButton.Name = "moreFiltersButton"
        Me.moreFiltersButton.UseVisualStyleBackColor = True
        '
        'taskFilter
        '
        resources.ApplyResources(Me.taskFilter, "taskFilter")
        Me.taskFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.taskFilter.FormattingEnabled = True
        Me.taskFilter.Name = "taskFilter"
        '
        'needTaskFilter
        '
        resources.ApplyResources(Me.needTaskFilter, "needTaskFilter")
        Me.TableLayoutPanel5.SetColumnSpan(Me.needTaskFilter, 2)
        Me.needTaskFilter.Name = "needTaskFilter"
        Me.needTaskFilter.UseVisualStyleBackColor = True
        '
        'showDetalisation
        '
        resources.ApplyResources(Me.showDetalisation, "showDetalisation")
        Me.TableLayoutPanel5.SetColumnSpan(Me.showDetalisation, 2)
        Me.showDetalisation.Name = "showDetalisation"
        Me.showDetalisation.UseVisualStyleBackColor = True
        '
        'cbDontPublishCompleated
        '
        resources.ApplyResources(Me.cbDontPublishCompleated, "cbDontPublishCompleated")
        Me.cbDontPublishCompleated.Name = "cbDontPublishCompleated"
        Me.ToolTip1.SetToolTip(Me.cbDontPublishCompleated, resources.GetString("cbDontPublishCompleated.ToolTip"))
        Me.cbDontPublishCompleated.UseVisualStyleBackColor = True
        '
        'cbPublishNewOnly
        '
        resources.ApplyResources(Me.cbPublishNewOnly, "cbPublishNewOnly")
        Me.cbPublishNewOnly.Name = "cbPublishNewOnly"
        Me.ToolTip1.SetToolTip(Me.cbPublishNewOnly, resources.GetString("cbPublishNewOnly.ToolTip"))
        Me.cbPublishNewOnly.UseVisualStyleBackColor = True
        '
        'detGroup
        '
        Me.detGroup.Controls.Add(Me.fixedDetSize)
        Me.detGroup.Controls.Add(Me.freeDet)
        Me.detGroup.Controls.Add(Me.fixedDet)
        resources.ApplyResources(Me.detGroup, "detGroup")
        Me.detGroup.Name = "detGroup"
        Me.detGroup.TabStop = False
        Me.detGroup.Tag = "Month"
        '
        'fixedDetSize
        '
        resources.ApplyResources(Me.fixedDetSize, "fixedDetSize")
        Me.fixedDetSize.Name = "fixedDetSize"
        '
        'freeDet
        '
        resources.ApplyResources(Me.freeDet, "freeDet")
        Me.freeDet.Name = "freeDet"
        Me.freeDet.Tag = "Free"
        Me.freeDet.UseVisualStyleBackColor = True
        '
        'fixedDet
        '
        resources.ApplyResources(Me.fixedDet, "fixedDet")
        Me.fixedDet.Checked = True
        Me.fixedDet.Name = "fixedDet"
        Me.fixedDet.TabStop = True
        Me.fixedDet.Tag = "Fixed"
        Me.fixedDet.UseVisualStyleBackColor = True
        '
        'gpMultipleForms
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.gpMultipleForms, 2)
        Me.gpMultipleForms.Controls.Add(Me.lbHelpATPl)
        Me.gpMultipleForms.Controls.Add(Me.bCreateFormNameFormula)
        Me.gpMultipleForms.Controls.Add(Me.tbFormNameFormula)
        Me.gpMultipleForms.Controls.Add(Me.Label19)
        resources.ApplyResources(Me.gpMultipleForms, "gpMultipleForms")
        Me.gpMultipleForms.Name = "gpMultipleForms"
        Me.TableLayoutPanel5.SetRowSpan(Me.gpMultipleForms, 2)
        Me.gpMultipleForms.TabStop = False
        '
        'lbHelpATPl
        '
        Me.lbHelpATPl.ForeColor = System.Drawing.Color.Green
        resources.ApplyResources(Me.lbHelpATPl, "lbHelpATPl")
        Me.lbHelpATPl.Name = "lbHelpATPl"
        '
        'bCreateFormNameFormula
        '
        resources.ApplyResources(Me.bCreateFormNameFormula, "bCreateFormNameFormula")
        Me.bCreateFormNameFormula.Name = "bCreateFormNameFormula"
        Me.bCreateFormNameFormula.UseVisualStyleBackColor = True
        '
        'tbFormNameFormula
        '
        resources.ApplyResources(Me.tbFormNameFormula, "tbFormNameFormula")
        Me.tbFormNameFormula.Name = "tbFormNameFormula"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.TableLayoutPanel6)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        resources.ApplyResources(Me.TableLayoutPanel6, "TableLayoutPanel6")
        Me.TableLayoutPanel6.Controls.Add(Me.Label6, 0, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.numOfNewAssignColumns, 1, 2)
        Me.TableLayoutPanel6.Controls.Add(Me.ResColumnGroup, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.cbNeedResourceFilter, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.cbResFilterList, 1, 0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'numOfNewAssignColumns
        '
        resources.ApplyResources(Me.numOfNewAssignColumns, "numOfNewAssignColumns")
        Me.numOfNewAssignColumns.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numOfNewAssignColumns.Name = "numOfNewAssignColumns"
        Me.numOfNewAssignColumns.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ResColumnGroup
        '
        Me.TableLayoutPanel6.SetColumnSpan(Me.ResColumnGroup, 2)
        Me.ResColumnGroup.Controls.Add(Me.TableLayoutPanel7)
        resources.ApplyResources(Me.ResColumnGroup, "ResColumnGroup")
        Me.ResColumnGroup.Name = "ResColumnGroup"
        Me.ResColumnGroup.TabStop = False
        '
        'TableLayoutPanel7
        '
        resources.ApplyResources(Me.TableLayoutPanel7, "TableLayoutPanel7")
        Me.TableLayoutPanel7.Controls.Add(Me.showResColumns, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.resCodeAsHeader, 0, 7)
        Me.TableLayoutPanel7.Controls.Add(Me.resColumnGroupFilter, 0, 6)
        Me.TableLayoutPanel7.Controls.Add(Me.UseResGroupFilter, 0, 5)
        Me.TableLayoutPanel7.Controls.Add(Me.Label8, 0, 3)
        Me.TableLayoutPanel7.Controls.Add(Me.resColumnsDataType, 0, 4)
        Me.TableLayoutPanel7.Controls.Add(Me.cbDuringPeriodEntire, 0, 2)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        '
        'showResColumns
        '
        resources.ApplyResources(Me.showResColumns, "showResColumns")
        Me.showResColumns.Checked = True
        Me.showResColumns.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TableLayoutPanel7.SetColumnSpan(Me.showResColumns, 2)
        Me.showResColumns.Name = "showResColumns"
        Me.showResColumns.UseVisualStyleBackColor = True
        '
        'resCodeAsHeader
        '
        resources.ApplyResources(Me.resCodeAsHeader, "resCodeAsHeader")
        Me.TableLayoutPanel7.SetColumnSpan(Me.resCodeAsHeader, 2)
        Me.resCodeAsHeader.Name = "resCodeAsHeader"
        Me.resCodeAsHeader.UseVisualStyleBackColor = True
        '
        'resColumnGroupFilter
        '
        Me.TableLayoutPanel7.SetColumnSpan(Me.resColumnGroupFilter, 2)
        resources.ApplyResources(Me.resColumnGroupFilter, "resColumnGroupFilter")
        Me.resColumnGroupFilter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resColumnGroupFilter.DropDownWidth = 205
        Me.resColumnGroupFilter.FormattingEnabled = True
        Me.resColumnGroupFilter.Name = "resColumnGroupFilter"
        '
        'UseResGroupFilter
        '
        resources.ApplyResources(Me.UseResGroupFilter, "UseResGroupFilter")
        Me.TableLayoutPanel7.SetColumnSpan(Me.UseResGroupFilter, 2)
        Me.UseResGroupFilter.Name = "UseResGroupFilter"
        Me.UseResGroupFilter.UseVisualStyleBackColor = True
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.TableLayoutPanel7.SetColumnSpan(Me.Label8, 2)
        Me.Label8.Name = "Label8"
        '
        'resColumnsDataType
        '
        Me.TableLayoutPanel7.SetColumnSpan(Me.resColumnsDataType, 2)
        resources.ApplyResources(Me.resColumnsDataType, "resColumnsDataType")
        Me.resColumnsDataType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resColumnsDataType.FormattingEnabled = True
        Me.resColumnsDataType.Name = "resColumnsDataType"
        '
        'cbDuringPeriodEntire
        '
        resources.ApplyResources(Me.cbDuringPeriodEntire, "cbDuringPeriodEntire")
        Me.cbDuringPeriodEntire.Name = "cbDuringPeriodEntire"
        Me.cbDuringPeriodEntire.UseVisualStyleBackColor = True
        '
        'cbNeedResourceFilter
        '
        resources.ApplyResources(Me.cbNeedResourceFilter, "cbNeedResourceFilter")
        Me.cbNeedResourceFilter.Name = "cbNeedResourceFilter"
        Me.cbNeedResourceFilter.UseVisualStyleBackColor = True
        '
        'cbResFilterList
        '
        resources.ApplyResources(Me.cbResFilterList, "cbResFilterList")
        Me.cbResFilterList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbResFilterList.FormattingEnabled = True
        Me.cbResFilterList.Name = "cbResFilterList"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.cbRemainWork)
        Me.TabPage2.Controls.Add(Me.cbTaskCompletionStatus)
        Me.TabPage2.Controls.Add(Me.TSDGroup4)
        Me.TabPage2.Controls.Add(Me.showTSData)
        Me.TabPage2.Controls.Add(Me.RadioButton3)
        Me.TabPage2.Controls.Add(Me.TSDGroup1)
        Me.TabPage2.Controls.Add(Me.TSDGroup2)
        Me.TabPage2.Controls.Add(Me.TSDGroup3)
        Me.TabPage2.Controls.Add(Me.discountRate)
        Me.TabPage2.Controls.Add(Me.discountRateLabel)
        Me.TabPage2.Controls.Add(Me.showFin)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'cbRemainWork
        '
        resources.ApplyResources(Me.cbRemainWork, "cbRemainWork")
        Me.cbRemainWork.Name = "cbRemainWork"
        Me.cbRemainWork.UseVisualStyleBackColor = True
        '
        'cbTaskCompletionStatus
        '
        resources.ApplyResources(Me.cbTaskCompletionStatus, "cbTaskCompletionStatus")
        Me.cbTaskCompletionStatus.Name = "cbTaskCompletionStatus"
        Me.cbTaskCompletionStatus.UseVisualStyleBackColor = True
        '
        'TSDGroup4
        '
        Me.TSDGroup4.Controls.Add(Me.useIncomeRes)
        Me.TSDGroup4.Controls.Add(Me.IncomeGroupBox)
        Me.TSDGroup4.Controls.Add(Me.resGroupBtn)
        Me.TSDGroup4.Controls.Add(Me.resourceBtn)
        Me.TSDGroup4.Controls.Add(Me.resourceBox)
        Me.TSDGroup4.Controls.Add(Me.resGroupBox)
        resources.ApplyResources(Me.TSDGroup4, "TSDGroup4")
        Me.TSDGroup4.Name = "TSDGroup4"
        Me.TSDGroup4.TabStop = False
        '
        'useIncomeRes
        '
        resources.ApplyResources(Me.useIncomeRes, "useIncomeRes")
        Me.useIncomeRes.Name = "useIncomeRes"
        Me.useIncomeRes.UseVisualStyleBackColor = True
        '
        'IncomeGroupBox
        '
        Me.IncomeGroupBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.IncomeGroupBox.DropDownWidth = 205
        Me.IncomeGroupBox.FormattingEnabled = True
        resources.ApplyResources(Me.IncomeGroupBox, "IncomeGroupBox")
        Me.IncomeGroupBox.Name = "IncomeGroupBox"
        '
        'resGroupBtn
        '
        resources.ApplyResources(Me.resGroupBtn, "resGroupBtn")
        Me.resGroupBtn.Name = "resGroupBtn"
        Me.resGroupBtn.UseVisualStyleBackColor = True
        '
        'resourceBtn
        '
        Me.resourceBtn.Checked = True
        resources.ApplyResources(Me.resourceBtn, "resourceBtn")
        Me.resourceBtn.Name = "resourceBtn"
        Me.resourceBtn.TabStop = True
        Me.resourceBtn.UseVisualStyleBackColor = True
        '
        'resourceBox
        '
        Me.resourceBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resourceBox.DropDownWidth = 205
        Me.resourceBox.FormattingEnabled = True
        resources.ApplyResources(Me.resourceBox, "resourceBox")
        Me.resourceBox.Name = "resourceBox"
        '
        'resGroupBox
        '
        Me.resGroupBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.resGroupBox.DropDownWidth = 205
        Me.resGroupBox.FormattingEnabled = True
        resources.ApplyResources(Me.resGroupBox, "resGroupBox")
        Me.resGroupBox.Name = "resGroupBox"
        '
        'showTSData
        '
        resources.ApplyResources(Me.showTSData, "showTSData")
        Me.showTSData.Name = "showTSData"
        Me.showTSData.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TSDGroup1
        '
        Me.TSDGroup1.Controls.Add(Me.showBalance)
        Me.TSDGroup1.Controls.Add(Me.showTurnover)
        Me.TSDGroup1.Controls.Add(Me.Label5)
        Me.TSDGroup1.Controls.Add(Me.planDataType)
        Me.TSDGroup1.Controls.Add(Me.showComment)
        Me.TSDGroup1.Controls.Add(Me.showDeviation)
        Me.TSDGroup1.Controls.Add(Me.showFact)
        resources.ApplyResources(Me.TSDGroup1, "TSDGroup1")
        Me.TSDGroup1.Name = "TSDGroup1"
        Me.TSDGroup1.TabStop = False
        '
        'showBalance
        '
        resources.ApplyResources(Me.showBalance, "showBalance")
        Me.showBalance.Name = "showBalance"
        Me.showBalance.UseVisualStyleBackColor = True
        '
        'showTurnover
        '
        resources.ApplyResources(Me.showTurnover, "showTurnover")
        Me.showTurnover.Name = "showTurnover"
        Me.showTurnover.UseVisualStyleBackColor = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'planDataType
        '
        Me.planDataType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.planDataType.FormattingEnabled = True
        resources.ApplyResources(Me.planDataType, "planDataType")
        Me.planDataType.Name = "planDataType"
        '
        'showComment
        '
        resources.ApplyResources(Me.showComment, "showComment")
        Me.showComment.Name = "showComment"
        Me.showComment.UseVisualStyleBackColor = True
        '
        'showDeviation
        '
        resources.ApplyResources(Me.showDeviation, "showDeviation")
        Me.showDeviation.Name = "showDeviation"
        Me.showDeviation.UseVisualStyleBackColor = True
        '
        'showFact
        '
        resources.ApplyResources(Me.showFact, "showFact")
        Me.showFact.Name = "showFact"
        Me.showFact.UseVisualStyleBackColor = True
        '
        'TSDGroup2
        '
        Me.TSDGroup2.Controls.Add(Me.btOpenPeriods)
        Me.TSDGroup2.Controls.Add(Me.currentPeriod)
        Me.TSDGroup2.Controls.Add(Me.customPeriod)
        Me.TSDGroup2.Controls.Add(Me.entireProject)
        Me.TSDGroup2.Controls.Add(Me.periodFinish)
        Me.TSDGroup2.Controls.Add(Me.periodStart)
        resources.ApplyResources(Me.TSDGroup2, "TSDGroup2")
        Me.TSDGroup2.Name = "TSDGroup2"
        Me.TSDGroup2.TabStop = False
        '
        'btOpenPeriods
        '
        resources.ApplyResources(Me.btOpenPeriods, "btOpenPeriods")
        Me.btOpenPeriods.Name = "btOpenPeriods"
        Me.btOpenPeriods.UseVisualStyleBackColor = True
        '
        'currentPeriod
        '
        resources.ApplyResources(Me.currentPeriod, "currentPeriod")
        Me.currentPeriod.Name = "currentPeriod"
        Me.currentPeriod.Tag = "Current"
        Me.currentPeriod.UseVisualStyleBackColor = True
        '
        'customPeriod
        '
        resources.ApplyResources(Me.customPeriod, "customPeriod")
        Me.customPeriod.Name = "customPeriod"
        Me.customPeriod.Tag = "Custom"
        Me.customPeriod.UseVisualStyleBackColor = True
        '
        'entireProject
        '
        resources.ApplyResources(Me.entireProject, "entireProject")
        Me.entireProject.Checked = True
        Me.entireProject.Name = "entireProject"
        Me.entireProject.TabStop = True
        Me.entireProject.Tag = "Entire"
        Me.entireProject.UseVisualStyleBackColor = True
        '
        'periodFinish
        '
        Me.periodFinish.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.periodFinish, "periodFinish")
        Me.periodFinish.Name = "periodFinish"
        '
        'periodStart
        '
        Me.periodStart.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        resources.ApplyResources(Me.periodStart, "periodStart")
        Me.periodStart.Name = "periodStart"
        '
        'TSDGroup3
        '
        Me.TSDGroup3.Controls.Add(Me.dimension_day)
        Me.TSDGroup3.Controls.Add(Me.dimension_week)
        Me.TSDGroup3.Controls.Add(Me.dimension_month)
        resources.ApplyResources(Me.TSDGroup3, "TSDGroup3")
        Me.TSDGroup3.Name = "TSDGroup3"
        Me.TSDGroup3.TabStop = False
        Me.TSDGroup3.Tag = "Month"
        '
        'dimension_day
        '
        resources.ApplyResources(Me.dimension_day, "dimension_day")
        Me.dimension_day.Name = "dimension_day"
        Me.dimension_day.Tag = "Day"
        Me.dimension_day.UseVisualStyleBackColor = True
        '
        'dimension_week
        '
        resources.ApplyResources(Me.dimension_week, "dimension_week")
        Me.dimension_week.Name = "dimension_week"
        Me.dimension_week.Tag = "Week"
        Me.dimension_week.UseVisualStyleBackColor = True
        '
        'dimension_month
        '
        resources.ApplyResources(Me.dimension_month, "dimension_month")
        Me.dimension_month.Checked = True
        Me.dimension_month.Name = "dimension_month"
        Me.dimension_month.TabStop = True
        Me.dimension_month.Tag = "Month"
        Me.dimension_month.UseVisualStyleBackColor = True
        '
        'discountRate
        '
        resources.ApplyResources(Me.discountRate, "discountRate")
        Me.discountRate.Name = "discountRate"
        '
        'discountRateLabel
        '
        resources.ApplyResources(Me.discountRateLabel, "discountRateLabel")
        Me.discountRateLabel.Name = "discountRateLabel"
        '
        'showFin
        '
        resources.ApplyResources(Me.showFin, "showFin")
        Me.showFin.Name = "showFin"
        Me.showFin.UseVisualStyleBackColor = True
        '
        'tpDesign
        '
        Me.tpDesign.Controls.Add(Me.TableLayoutPanel10)
        resources.ApplyResources(Me.tpDesign, "tpDesign")
        Me.tpDesign.Name = "tpDesign"
        Me.tpDesign.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        resources.ApplyResources(Me.TableLayoutPanel10, "TableLayoutPanel10")
        Me.TableLayoutPanel10.Controls.Add(Me.useTemplate, 0, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.templatePath, 1, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label13, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Label14, 0, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.Label15, 0, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.tbColorSumTask, 1, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.tbColorOtherField, 1, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.tbColorFactField, 1, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.bColorSumTask, 2, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.bColorFactField, 2, 2)
        Me.TableLayoutPanel10.Controls.Add(Me.bColorOtherField, 2, 4)
        Me.TableLayoutPanel10.Controls.Add(Me.selectTemplateButton, 3, 0)
        Me.TableLayoutPanel10.Controls.Add(Me.Label17, 0, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.tbColorExcludedDay, 1, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.bColorExcludedDay, 2, 5)
        Me.TableLayoutPanel10.Controls.Add(Me.Label16, 0, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.tbColorResourceFact, 1, 3)
        Me.TableLayoutPanel10.Controls.Add(Me.bColorResourceFact, 2, 3)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        '
        'useTemplate
        '
        resources.ApplyResources(Me.useTemplate, "useTemplate")
        Me.useTemplate.Name = "useTemplate"
        Me.useTemplate.UseVisualStyleBackColor = True
        '
        'templatePath
        '
        Me.TableLayoutPanel10.SetColumnSpan(Me.templatePath, 2)
        resources.ApplyResources(Me.templatePath, "templatePath")
        Me.templatePath.Name = "templatePath"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'tbColorSumTask
        '
        resources.ApplyResources(Me.tbColorSumTask, "tbColorSumTask")
        Me.tbColorSumTask.Name = "tbColorSumTask"
        Me.tbColorSumTask.ReadOnly = True
        '
        'tbColorOtherField
        '
        resources.ApplyResources(Me.tbColorOtherField, "tbColorOtherField")
        Me.tbColorOtherField.Name = "tbColorOtherField"
        Me.tbColorOtherField.ReadOnly = True
        '
        'tbColorFactField
        '
        resources.ApplyResources(Me.tbColorFactField, "tbColorFactField")
        Me.tbColorFactField.Name = "tbColorFactField"
        Me.tbColorFactField.ReadOnly = True
        '
        'bColorSumTask
        '
        resources.ApplyResources(Me.bColorSumTask, "bColorSumTask")
        Me.bColorSumTask.Name = "bColorSumTask"
        Me.bColorSumTask.UseVisualStyleBackColor = True
        '
        'bColorFactField
        '
        resources.ApplyResources(Me.bColorFactField, "bColorFactField")
        Me.bColorFactField.Name = "bColorFactField"
        Me.bColorFactField.UseVisualStyleBackColor = True
        '
        'bColorOtherField
        '
        resources.ApplyResources(Me.bColorOtherField, "bColorOtherField")
        Me.bColorOtherField.Name = "bColorOtherField"
        Me.bColorOtherField.UseVisualStyleBackColor = True
        '
        'selectTemplateButton
        '
        resources.ApplyResources(Me.selectTemplateButton, "selectTemplateButton")
        Me.selectTemplateButton.Name = "selectTemplateButton"
        Me.selectTemplateButton.UseVisualStyleBackColor = True
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'tbColorExcludedDay
        '
        resources.ApplyResources(Me.tbColorExcludedDay, "tbColorExcludedDay")
        Me.tbColorExcludedDay.Name = "tbColorExcludedDay"
        Me.tbColorExcludedDay.ReadOnly = True
        '
        'bColorExcludedDay
        '
        resources.ApplyResources(Me.bColorExcludedDay, "bColorExcludedDay")
        Me.bColorExcludedDay.Name = "bColorExcludedDay"
        Me.bColorExcludedDay.UseVisualStyleBackColor = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'tbColorResourceFact
        '
        resources.ApplyResources(Me.tbColorResourceFact, "tbColorResourceFact")
        Me.tbColorResourceFact.Name = "tbColorResourceFact"
        Me.tbColorResourceFact.ReadOnly = True
        '
        'bColorResourceFact
        '
        resources.ApplyResources(Me.bColorResourceFact, "bColorResourceFact")
        Me.bColorResourceFact.Name = "bColorResourceFact"
        Me.bColorResourceFact.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        '
        'CreateExcelSchema
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CreateExcelSchema"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.fieldsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selectedFieldsView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.tpReport.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.TableLayoutPanel8.PerformLayout()
        CType(Me.levelHierarchy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.nudBootPriority, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        Me.gbSynchMode.ResumeLayout(False)
        Me.gbSynchMode.PerformLayout()
        CType(Me.selectedFieldsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb1FIlterFileds.ResumeLayout(False)
        Me.gb1FIlterFileds.PerformLayout()
        CType(Me.fieldsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.detGroup.ResumeLayout(False)
        Me.detGroup.PerformLayout()
        Me.gpMultipleForms.ResumeLayout(False)
        Me.gpMultipleForms.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.numOfNewAssignColumns, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResColumnGroup.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.TableLayoutPanel7.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TSDGroup4.ResumeLayout(False)
        Me.TSDGroup1.ResumeLayout(False)
        Me.TSDGroup1.PerformLayout()
        Me.TSDGroup2.ResumeLayout(False)
        Me.TSDGroup2.PerformLayout()
        Me.TSDGroup3.ResumeLayout(False)
        Me.TSDGroup3.PerformLayout()
        Me.tpDesign.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        Me.TableLayoutPanel10.PerformLayout()
        CType(Me.synchCodeView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
