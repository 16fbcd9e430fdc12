<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateReportSchema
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CreateReportSchema))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LocalFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fieldsView = New System.Data.DataView()
        Me.selectedFieldsView = New System.Data.DataView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.synchCodeView = New System.Data.DataView()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.schemaName = New System.Windows.Forms.TextBox()
        Me.taskEntityDescription = New System.Windows.Forms.RichTextBox()
        Me.templatePath = New System.Windows.Forms.TextBox()
        Me.selectTemplateButton = New System.Windows.Forms.Button()
        Me.subfolderName = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cbReportType = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbIsReport = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.levelHierarchy = New System.Windows.Forms.NumericUpDown()
        Me.cbAddNumberTask = New System.Windows.Forms.CheckBox()
        Me.cbAddResField = New System.Windows.Forms.CheckBox()
        Me.useTemplate = New System.Windows.Forms.CheckBox()
        Me.templatePathPWBI = New System.Windows.Forms.TextBox()
        Me.useTemplatePWBI = New System.Windows.Forms.CheckBox()
        Me.selectTemplateButtonPWBI = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.DownButton = New System.Windows.Forms.Button()
        Me.bFormulaEditor = New System.Windows.Forms.Button()
        Me.UpButton = New System.Windows.Forms.Button()
        Me.removeFieldButton = New System.Windows.Forms.Button()
        Me.fieldsGridView = New System.Windows.Forms.DataGridView()
        Me.addFieldButton = New System.Windows.Forms.Button()
        Me.selectedFieldsGridView = New System.Windows.Forms.DataGridView()
        Me.selectedFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectedFieldLocalName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FieldAlias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Formula = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectedFieldToLoad = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Accumulative = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colReplicate = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colDistribution = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SummaryRow = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Ord = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.fieldType_All = New System.Windows.Forms.RadioButton()
        Me.fieldType_Cost = New System.Windows.Forms.RadioButton()
        Me.fieldType_Date = New System.Windows.Forms.RadioButton()
        Me.fieldType_Duration = New System.Windows.Forms.RadioButton()
        Me.fieldType_Finish = New System.Windows.Forms.RadioButton()
        Me.fieldType_Flag = New System.Windows.Forms.RadioButton()
        Me.fieldType_Notes = New System.Windows.Forms.RadioButton()
        Me.fieldType_Number = New System.Windows.Forms.RadioButton()
        Me.fieldType_Other = New System.Windows.Forms.RadioButton()
        Me.fieldType_OutlineCode = New System.Windows.Forms.RadioButton()
        Me.fieldType_Percent = New System.Windows.Forms.RadioButton()
        Me.fieldType_Start = New System.Windows.Forms.RadioButton()
        Me.fieldType_Text = New System.Windows.Forms.RadioButton()
        Me.fieldType_Work = New System.Windows.Forms.RadioButton()
        Me.showROFields = New System.Windows.Forms.CheckBox()
        Me.cbTimeVisible = New System.Windows.Forms.CheckBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.moreFiltersButton = New System.Windows.Forms.Button()
        Me.taskFilter = New System.Windows.Forms.ComboBox()
        Me.needTaskFilter = New System.Windows.Forms.CheckBox()
        Me.cbResFilterList = New System.Windows.Forms.ComboBox()
        Me.cbNeedResourceFilter = New System.Windows.Forms.CheckBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.showTSData = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.TSDGroup2 = New System.Windows.Forms.GroupBox()
        Me.customPeriod = New System.Windows.Forms.RadioButton()
        Me.entireProject = New System.Windows.Forms.RadioButton()
        Me.periodFinish = New System.Windows.Forms.DateTimePicker()
        Me.periodStart = New System.Windows.Forms.DateTimePicker()
        Me.TSDGroup3 = New System.Windows.Forms.GroupBox()
        Me.dimension_day = New System.Windows.Forms.RadioButton()
        Me.dimension_week = New System.Windows.Forms.RadioButton()
        Me.dimension_month = New System.Windows.Forms.RadioButton()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.fieldsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selectedFieldsView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.synchCodeView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.levelHierarchy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage1.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.fieldsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selectedFieldsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TSDGroup2.SuspendLayout()
        Me.TSDGroup3.SuspendLayout()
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
        'synchCodeView
        '
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage2)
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
        Me.TableLayoutPanel3.Controls.Add(Me.taskEntityDescription, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.templatePath, 1, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.selectTemplateButton, 2, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.subfolderName, 1, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label11, 0, 7)
        Me.TableLayoutPanel3.Controls.Add(Me.Label7, 2, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.cbReportType, 3, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.cbIsReport, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.GroupBox2, 3, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.useTemplate, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.templatePathPWBI, 1, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.useTemplatePWBI, 0, 6)
        Me.TableLayoutPanel3.Controls.Add(Me.selectTemplateButtonPWBI, 2, 6)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'schemaName
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.schemaName, 2)
        resources.ApplyResources(Me.schemaName, "schemaName")
        Me.schemaName.Name = "schemaName"
        '
        'taskEntityDescription
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.taskEntityDescription, 5)
        resources.ApplyResources(Me.taskEntityDescription, "taskEntityDescription")
        Me.taskEntityDescription.Name = "taskEntityDescription"
        '
        'templatePath
        '
        resources.ApplyResources(Me.templatePath, "templatePath")
        Me.templatePath.Name = "templatePath"
        '
        'selectTemplateButton
        '
        resources.ApplyResources(Me.selectTemplateButton, "selectTemplateButton")
        Me.selectTemplateButton.Name = "selectTemplateButton"
        Me.selectTemplateButton.UseVisualStyleBackColor = True
        '
        'subfolderName
        '
        resources.ApplyResources(Me.subfolderName, "subfolderName")
        Me.subfolderName.Name = "subfolderName"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        Me.ToolTip1.SetToolTip(Me.Label7, resources.GetString("Label7.ToolTip"))
        '
        'cbReportType
        '
        resources.ApplyResources(Me.cbReportType, "cbReportType")
        Me.cbReportType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbReportType.FormattingEnabled = True
        Me.cbReportType.Name = "cbReportType"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'cbIsReport
        '
        Me.cbIsReport.Checked = True
        Me.cbIsReport.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.cbIsReport, "cbIsReport")
        Me.cbIsReport.Name = "cbIsReport"
        Me.cbIsReport.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.TableLayoutPanel3.SetColumnSpan(Me.GroupBox2, 2)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.levelHierarchy)
        Me.GroupBox2.Controls.Add(Me.cbAddNumberTask)
        Me.GroupBox2.Controls.Add(Me.cbAddResField)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Name = "GroupBox2"
        Me.TableLayoutPanel3.SetRowSpan(Me.GroupBox2, 3)
        Me.GroupBox2.TabStop = False
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'levelHierarchy
        '
        Me.levelHierarchy.Cursor = System.Windows.Forms.Cursors.Default
        resources.ApplyResources(Me.levelHierarchy, "levelHierarchy")
        Me.levelHierarchy.Name = "levelHierarchy"
        Me.ToolTip1.SetToolTip(Me.levelHierarchy, resources.GetString("levelHierarchy.ToolTip"))
        Me.levelHierarchy.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'cbAddNumberTask
        '
        resources.ApplyResources(Me.cbAddNumberTask, "cbAddNumberTask")
        Me.cbAddNumberTask.Checked = True
        Me.cbAddNumberTask.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbAddNumberTask.Name = "cbAddNumberTask"
        Me.cbAddNumberTask.UseVisualStyleBackColor = True
        '
        'cbAddResField
        '
        Me.cbAddResField.Checked = True
        Me.cbAddResField.CheckState = System.Windows.Forms.CheckState.Checked
        resources.ApplyResources(Me.cbAddResField, "cbAddResField")
        Me.cbAddResField.Name = "cbAddResField"
        Me.cbAddResField.UseVisualStyleBackColor = True
        '
        'useTemplate
        '
        resources.ApplyResources(Me.useTemplate, "useTemplate")
        Me.useTemplate.Name = "useTemplate"
        Me.useTemplate.UseVisualStyleBackColor = True
        '
        'templatePathPWBI
        '
        resources.ApplyResources(Me.templatePathPWBI, "templatePathPWBI")
        Me.templatePathPWBI.Name = "templatePathPWBI"
        '
        'useTemplatePWBI
        '
        resources.ApplyResources(Me.useTemplatePWBI, "useTemplatePWBI")
        Me.useTemplatePWBI.Name = "useTemplatePWBI"
        Me.ToolTip1.SetToolTip(Me.useTemplatePWBI, resources.GetString("useTemplatePWBI.ToolTip"))
        Me.useTemplatePWBI.UseVisualStyleBackColor = True
        '
        'selectTemplateButtonPWBI
        '
        resources.ApplyResources(Me.selectTemplateButtonPWBI, "selectTemplateButtonPWBI")
        Me.selectTemplateButtonPWBI.Name = "selectTemplateButtonPWBI"
        Me.selectTemplateButtonPWBI.UseVisualStyleBackColor = True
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
        Me.TableLayoutPanel9.Controls.Add(Me.DownButton, 0, 9)
        Me.TableLayoutPanel9.Controls.Add(Me.bFormulaEditor, 3, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.UpButton, 0, 8)
        Me.TableLayoutPanel9.Controls.Add(Me.removeFieldButton, 0, 7)
        Me.TableLayoutPanel9.Controls.Add(Me.fieldsGridView, 2, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.addFieldButton, 2, 5)
        Me.TableLayoutPanel9.Controls.Add(Me.selectedFieldsGridView, 1, 6)
        Me.TableLayoutPanel9.Controls.Add(Me.Label12, 1, 11)
        Me.TableLayoutPanel9.Controls.Add(Me.Label18, 1, 12)
        Me.TableLayoutPanel9.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.showROFields, 4, 0)
        Me.TableLayoutPanel9.Controls.Add(Me.cbTimeVisible, 4, 1)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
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
        'removeFieldButton
        '
        resources.ApplyResources(Me.removeFieldButton, "removeFieldButton")
        Me.removeFieldButton.ImageList = Me.ImageList1
        Me.removeFieldButton.Name = "removeFieldButton"
        Me.removeFieldButton.UseVisualStyleBackColor = True
        '
        'fieldsGridView
        '
        Me.fieldsGridView.AllowUserToAddRows = False
        Me.fieldsGridView.AllowUserToDeleteRows = False
        Me.fieldsGridView.AllowUserToResizeColumns = False
        Me.fieldsGridView.AllowUserToResizeRows = False
        Me.fieldsGridView.AutoGenerateColumns = False
        resources.ApplyResources(Me.fieldsGridView, "fieldsGridView")
        Me.fieldsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FieldName, Me.LocalFieldName, Me.DisplayName})
        Me.TableLayoutPanel9.SetColumnSpan(Me.fieldsGridView, 2)
        Me.fieldsGridView.DataSource = Me.fieldsView
        Me.fieldsGridView.Name = "fieldsGridView"
        Me.fieldsGridView.ReadOnly = True
        Me.fieldsGridView.RowHeadersVisible = False
        Me.TableLayoutPanel9.SetRowSpan(Me.fieldsGridView, 5)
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
        resources.ApplyResources(Me.selectedFieldsGridView, "selectedFieldsGridView")
        Me.selectedFieldsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.selectedFieldName, Me.selectedFieldLocalName, Me.FieldAlias, Me.Formula, Me.selectedFieldToLoad, Me.Accumulative, Me.colReplicate, Me.colDistribution, Me.SummaryRow, Me.Ord})
        Me.TableLayoutPanel9.SetColumnSpan(Me.selectedFieldsGridView, 4)
        Me.selectedFieldsGridView.DataSource = Me.selectedFieldsView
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
        'GroupBox1
        '
        Me.TableLayoutPanel9.SetColumnSpan(Me.GroupBox1, 2)
        Me.GroupBox1.Controls.Add(Me.fieldType_All)
        Me.GroupBox1.Controls.Add(Me.fieldType_Cost)
        Me.GroupBox1.Controls.Add(Me.fieldType_Date)
        Me.GroupBox1.Controls.Add(Me.fieldType_Duration)
        Me.GroupBox1.Controls.Add(Me.fieldType_Finish)
        Me.GroupBox1.Controls.Add(Me.fieldType_Flag)
        Me.GroupBox1.Controls.Add(Me.fieldType_Notes)
        Me.GroupBox1.Controls.Add(Me.fieldType_Number)
        Me.GroupBox1.Controls.Add(Me.fieldType_Other)
        Me.GroupBox1.Controls.Add(Me.fieldType_OutlineCode)
        Me.GroupBox1.Controls.Add(Me.fieldType_Percent)
        Me.GroupBox1.Controls.Add(Me.fieldType_Start)
        Me.GroupBox1.Controls.Add(Me.fieldType_Text)
        Me.GroupBox1.Controls.Add(Me.fieldType_Work)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.TableLayoutPanel9.SetRowSpan(Me.GroupBox1, 6)
        Me.GroupBox1.TabStop = False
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
        Me.TableLayoutPanel5.Controls.Add(Me.cbResFilterList, 2, 2)
        Me.TableLayoutPanel5.Controls.Add(Me.cbNeedResourceFilter, 0, 2)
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
        'cbResFilterList
        '
        resources.ApplyResources(Me.cbResFilterList, "cbResFilterList")
        Me.cbResFilterList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbResFilterList.FormattingEnabled = True
        Me.cbResFilterList.Name = "cbResFilterList"
        '
        'cbNeedResourceFilter
        '
        resources.ApplyResources(Me.cbNeedResourceFilter, "cbNeedResourceFilter")
        Me.TableLayoutPanel5.SetColumnSpan(Me.cbNeedResourceFilter, 2)
        Me.cbNeedResourceFilter.Name = "cbNeedResourceFilter"
        Me.cbNeedResourceFilter.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.showTSData)
        Me.TabPage2.Controls.Add(Me.RadioButton3)
        Me.TabPage2.Controls.Add(Me.TSDGroup2)
        Me.TabPage2.Controls.Add(Me.TSDGroup3)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'showTSData
        '
        resources.ApplyResources(Me.showTSData, "showTSData")
        Me.showTSData.Checked = True
        Me.showTSData.Name = "showTSData"
        Me.showTSData.TabStop = True
        Me.showTSData.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        resources.ApplyResources(Me.RadioButton3, "RadioButton3")
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'TSDGroup2
        '
        Me.TSDGroup2.Controls.Add(Me.customPeriod)
        Me.TSDGroup2.Controls.Add(Me.entireProject)
        Me.TSDGroup2.Controls.Add(Me.periodFinish)
        Me.TSDGroup2.Controls.Add(Me.periodStart)
        resources.ApplyResources(Me.TSDGroup2, "TSDGroup2")
        Me.TSDGroup2.Name = "TSDGroup2"
        Me.TSDGroup2.TabStop = False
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
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.SystemColors.Control
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.DataGridView1, "DataGridView1")
        Me.DataGridView1.Name = "DataGridView1"
        '
        'ColorDialog1
        '
        '
        'CreateReportSchema
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "CreateReportSchema"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.fieldsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selectedFieldsView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.synchCodeView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.levelHierarchy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage1.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        Me.TableLayoutPanel9.PerformLayout()
        CType(Me.fieldsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selectedFieldsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TSDGroup2.ResumeLayout(False)
        Me.TSDGroup2.PerformLayout()
        Me.TSDGroup3.ResumeLayout(False)
        Me.TSDGroup3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents fieldsView As DataView
    Friend WithEvents selectedFieldsView As DataView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FieldName As DataGridViewTextBoxColumn
    Friend WithEvents LocalFieldName As DataGridViewTextBoxColumn
    Friend WithEvents DisplayName As DataGridViewTextBoxColumn
    Friend WithEvents synchCodeView As DataView
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents schemaName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents taskEntityDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents cbIsReport As System.Windows.Forms.CheckBox
    Friend WithEvents cbReportType As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents levelHierarchy As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cbAddNumberTask As System.Windows.Forms.CheckBox
    Friend WithEvents cbAddResField As System.Windows.Forms.CheckBox
    Friend WithEvents subfolderName As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel9 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DownButton As System.Windows.Forms.Button
    Friend WithEvents bFormulaEditor As System.Windows.Forms.Button
    Friend WithEvents UpButton As System.Windows.Forms.Button
    Friend WithEvents removeFieldButton As System.Windows.Forms.Button
    Friend WithEvents fieldsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents addFieldButton As System.Windows.Forms.Button
    Friend WithEvents selectedFieldsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents showROFields As System.Windows.Forms.CheckBox
    Friend WithEvents cbTimeVisible As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents fieldType_All As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Cost As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Date As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Duration As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Finish As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Flag As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Notes As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Number As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Other As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_OutlineCode As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Percent As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Start As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Text As System.Windows.Forms.RadioButton
    Friend WithEvents fieldType_Work As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents moreFiltersButton As Button
    Friend WithEvents taskFilter As ComboBox
    Friend WithEvents needTaskFilter As CheckBox
    Friend WithEvents cbNeedResourceFilter As CheckBox
    Friend WithEvents cbResFilterList As ComboBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents showTSData As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TSDGroup2 As System.Windows.Forms.GroupBox
    Friend WithEvents customPeriod As System.Windows.Forms.RadioButton
    Friend WithEvents entireProject As System.Windows.Forms.RadioButton
    Friend WithEvents periodFinish As System.Windows.Forms.DateTimePicker
    Friend WithEvents periodStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents TSDGroup3 As System.Windows.Forms.GroupBox
    Friend WithEvents dimension_day As System.Windows.Forms.RadioButton
    Friend WithEvents dimension_week As System.Windows.Forms.RadioButton
    Friend WithEvents dimension_month As System.Windows.Forms.RadioButton
    Friend WithEvents useTemplate As System.Windows.Forms.CheckBox
    Friend WithEvents templatePath As System.Windows.Forms.TextBox
    Friend WithEvents selectTemplateButton As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents selectedFieldName As DataGridViewTextBoxColumn
    Friend WithEvents selectedFieldLocalName As DataGridViewTextBoxColumn
    Friend WithEvents FieldAlias As DataGridViewTextBoxColumn
    Friend WithEvents Formula As DataGridViewTextBoxColumn
    Friend WithEvents selectedFieldToLoad As DataGridViewCheckBoxColumn
    Friend WithEvents Accumulative As DataGridViewCheckBoxColumn
    Friend WithEvents colReplicate As DataGridViewCheckBoxColumn
    Friend WithEvents colDistribution As DataGridViewComboBoxColumn
    Friend WithEvents SummaryRow As DataGridViewComboBoxColumn
    Friend WithEvents Ord As DataGridViewTextBoxColumn
    Friend WithEvents templatePathPWBI As TextBox
    Friend WithEvents useTemplatePWBI As CheckBox
    Friend WithEvents selectTemplateButtonPWBI As Button
End Class
