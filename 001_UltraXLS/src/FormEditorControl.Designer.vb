<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEditorControl
    Inherits System.Windows.Forms.UserControl

    'UserControl переопределяет метод Dispose для очистки списка компонентов.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormEditorControl))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tslCaption = New System.Windows.Forms.ToolStripLabel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbProcessor = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbTemplatePath = New System.Windows.Forms.TextBox()
        Me.bSelectTemplate = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.rtbDescription = New System.Windows.Forms.RichTextBox()
        Me.gbRefreshPeriod = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbCreateNewScheme = New System.Windows.Forms.CheckBox()
        Me.cbStartDate = New System.Windows.Forms.CheckBox()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.gbPeriod = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbPeriodWeek = New System.Windows.Forms.RadioButton()
        Me.rbPeriodRequest = New System.Windows.Forms.RadioButton()
        Me.rbPeriodHour = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.rbPeriodUser = New System.Windows.Forms.RadioButton()
        Me.rbPeriodDay = New System.Windows.Forms.RadioButton()
        Me.tbPeriod = New System.Windows.Forms.TextBox()
        Me.tc = New System.Windows.Forms.TabControl()
        Me.tpMain = New System.Windows.Forms.TabPage()
        Me.tpWorkflowRules = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbResourceForm = New System.Windows.Forms.RadioButton()
        Me.rbResponsibleForm = New System.Windows.Forms.RadioButton()
        Me.rbFullForm = New System.Windows.Forms.RadioButton()
        Me.tbFullFormFolder = New System.Windows.Forms.TextBox()
        Me.gbUsers = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvUsers = New System.Windows.Forms.DataGridView()
        Me.colUserCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIsSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colUserName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colPath = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cbResourceScheme = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tpScheme = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgvScheme = New System.Windows.Forms.DataGridView()
        Me.colId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCompositeClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSchemeClass = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSIcon = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colSchemeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColTableId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColBookId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColSheetId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColStartCell = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.dgvSelectedScheme = New System.Windows.Forms.DataGridView()
        Me.colSSIcon = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colFormSchemeId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUserSchemeId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colUserSchemeName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSheetName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colCountNewRow = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colIsReadOnly = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.bDel = New System.Windows.Forms.Button()
        Me.bUp = New System.Windows.Forms.Button()
        Me.bDown = New System.Windows.Forms.Button()
        Me.bAddScheme = New System.Windows.Forms.Button()
        Me.ofd = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbRefreshPeriod.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.gbPeriod.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.tc.SuspendLayout()
        Me.tpMain.SuspendLayout()
        Me.tpWorkflowRules.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.gbUsers.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.dgvUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpScheme.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.dgvScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvSelectedScheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.tsbSave, Me.tslCaption})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(900, 50)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbCancel
        '
        Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCancel.Image = CType(resources.GetObject("tsbCancel.Image"), System.Drawing.Image)
        Me.tsbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.Size = New System.Drawing.Size(53, 47)
        Me.tsbCancel.Text = "Отмена"
        '
        'tsbSave
        '
        Me.tsbSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(69, 47)
        Me.tsbSave.Text = "Сохранить"
        '
        'tslCaption
        '
        Me.tslCaption.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tslCaption.Name = "tslCaption"
        Me.tslCaption.Size = New System.Drawing.Size(88, 47)
        Me.tslCaption.Text = "tslCaption"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 147.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 86.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.cbProcessor, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tbName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbTemplatePath, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.bSelectTemplate, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.rtbDescription, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.gbRefreshPeriod, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 244.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(886, 555)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'cbProcessor
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbProcessor, 2)
        Me.cbProcessor.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbProcessor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbProcessor.FormattingEnabled = True
        Me.cbProcessor.Location = New System.Drawing.Point(219, 57)
        Me.cbProcessor.Name = "cbProcessor"
        Me.cbProcessor.Size = New System.Drawing.Size(664, 21)
        Me.cbProcessor.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label8, 2)
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.Location = New System.Drawing.Point(3, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(210, 23)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Назачено процессору форм:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbName, 3)
        Me.tbName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbName.Location = New System.Drawing.Point(72, 3)
        Me.tbName.Name = "tbName"
        Me.tbName.Size = New System.Drawing.Size(811, 20)
        Me.tbName.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 27)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Название:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(3, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 27)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Шаблон:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbTemplatePath
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbTemplatePath, 2)
        Me.tbTemplatePath.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbTemplatePath.Location = New System.Drawing.Point(72, 30)
        Me.tbTemplatePath.Name = "tbTemplatePath"
        Me.tbTemplatePath.ReadOnly = True
        Me.tbTemplatePath.Size = New System.Drawing.Size(725, 20)
        Me.tbTemplatePath.TabIndex = 10
        '
        'bSelectTemplate
        '
        Me.bSelectTemplate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bSelectTemplate.Location = New System.Drawing.Point(803, 30)
        Me.bSelectTemplate.Name = "bSelectTemplate"
        Me.bSelectTemplate.Size = New System.Drawing.Size(80, 21)
        Me.bSelectTemplate.TabIndex = 11
        Me.bSelectTemplate.Text = "Обзор"
        Me.bSelectTemplate.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label7, 4)
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(3, 345)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(880, 27)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = "Описание:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'rtbDescription
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.rtbDescription, 4)
        Me.rtbDescription.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbDescription.Location = New System.Drawing.Point(3, 375)
        Me.rtbDescription.Name = "rtbDescription"
        Me.rtbDescription.Size = New System.Drawing.Size(880, 177)
        Me.rtbDescription.TabIndex = 9
        Me.rtbDescription.Text = ""
        '
        'gbRefreshPeriod
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.gbRefreshPeriod, 4)
        Me.gbRefreshPeriod.Controls.Add(Me.TableLayoutPanel2)
        Me.gbRefreshPeriod.Dock = System.Windows.Forms.DockStyle.Left
        Me.gbRefreshPeriod.Location = New System.Drawing.Point(3, 80)
        Me.gbRefreshPeriod.Name = "gbRefreshPeriod"
        Me.TableLayoutPanel1.SetRowSpan(Me.gbRefreshPeriod, 2)
        Me.gbRefreshPeriod.Size = New System.Drawing.Size(388, 262)
        Me.gbRefreshPeriod.TabIndex = 2
        Me.gbRefreshPeriod.TabStop = False
        Me.gbRefreshPeriod.Text = "Переодичность обновления:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 42.93194!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 57.06806!))
        Me.TableLayoutPanel2.Controls.Add(Me.cbCreateNewScheme, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cbStartDate, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.dtpStartDate, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.gbPeriod, 0, 2)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(382, 243)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'cbCreateNewScheme
        '
        Me.cbCreateNewScheme.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.cbCreateNewScheme, 2)
        Me.cbCreateNewScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbCreateNewScheme.Location = New System.Drawing.Point(3, 30)
        Me.cbCreateNewScheme.Name = "cbCreateNewScheme"
        Me.cbCreateNewScheme.Size = New System.Drawing.Size(376, 21)
        Me.cbCreateNewScheme.TabIndex = 0
        Me.cbCreateNewScheme.Text = "Создавать только новые формы (старые не переписывать поверх)"
        Me.cbCreateNewScheme.UseVisualStyleBackColor = True
        '
        'cbStartDate
        '
        Me.cbStartDate.AutoSize = True
        Me.cbStartDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbStartDate.Location = New System.Drawing.Point(3, 3)
        Me.cbStartDate.Name = "cbStartDate"
        Me.cbStartDate.Size = New System.Drawing.Size(158, 21)
        Me.cbStartDate.TabIndex = 0
        Me.cbStartDate.Text = "Начать выгрузку с даты:"
        Me.cbStartDate.UseVisualStyleBackColor = True
        '
        'dtpStartDate
        '
        Me.dtpStartDate.CustomFormat = "ddMMMMyyyy HH:mm"
        Me.dtpStartDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpStartDate.Enabled = False
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpStartDate.Location = New System.Drawing.Point(167, 3)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(212, 20)
        Me.dtpStartDate.TabIndex = 1
        '
        'gbPeriod
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.gbPeriod, 2)
        Me.gbPeriod.Controls.Add(Me.TableLayoutPanel3)
        Me.gbPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbPeriod.Location = New System.Drawing.Point(3, 57)
        Me.gbPeriod.Name = "gbPeriod"
        Me.gbPeriod.Size = New System.Drawing.Size(376, 183)
        Me.gbPeriod.TabIndex = 4
        Me.gbPeriod.TabStop = False
        Me.gbPeriod.Text = "Период:"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 2
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 113.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.rbPeriodWeek, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.rbPeriodRequest, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.rbPeriodHour, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.Label2, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.rbPeriodUser, 0, 3)
        Me.TableLayoutPanel3.Controls.Add(Me.rbPeriodDay, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.tbPeriod, 1, 5)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(370, 164)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'rbPeriodWeek
        '
        Me.rbPeriodWeek.AutoSize = True
        Me.rbPeriodWeek.Checked = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.rbPeriodWeek, 2)
        Me.rbPeriodWeek.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbPeriodWeek.Location = New System.Drawing.Point(3, 3)
        Me.rbPeriodWeek.Name = "rbPeriodWeek"
        Me.rbPeriodWeek.Size = New System.Drawing.Size(364, 21)
        Me.rbPeriodWeek.TabIndex = 0
        Me.rbPeriodWeek.TabStop = True
        Me.rbPeriodWeek.Text = "Неделя"
        Me.rbPeriodWeek.UseVisualStyleBackColor = True
        '
        'rbPeriodRequest
        '
        Me.rbPeriodRequest.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.rbPeriodRequest, 2)
        Me.rbPeriodRequest.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbPeriodRequest.Location = New System.Drawing.Point(3, 111)
        Me.rbPeriodRequest.Name = "rbPeriodRequest"
        Me.rbPeriodRequest.Size = New System.Drawing.Size(364, 21)
        Me.rbPeriodRequest.TabIndex = 4
        Me.rbPeriodRequest.Text = "По требованию"
        Me.rbPeriodRequest.UseVisualStyleBackColor = True
        '
        'rbPeriodHour
        '
        Me.rbPeriodHour.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.rbPeriodHour, 2)
        Me.rbPeriodHour.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbPeriodHour.Location = New System.Drawing.Point(3, 57)
        Me.rbPeriodHour.Name = "rbPeriodHour"
        Me.rbPeriodHour.Size = New System.Drawing.Size(364, 21)
        Me.rbPeriodHour.TabIndex = 2
        Me.rbPeriodHour.Text = "Час"
        Me.rbPeriodHour.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 135)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(107, 27)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Период в минутах:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbPeriodUser
        '
        Me.rbPeriodUser.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.rbPeriodUser, 2)
        Me.rbPeriodUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbPeriodUser.Location = New System.Drawing.Point(3, 84)
        Me.rbPeriodUser.Name = "rbPeriodUser"
        Me.rbPeriodUser.Size = New System.Drawing.Size(364, 21)
        Me.rbPeriodUser.TabIndex = 3
        Me.rbPeriodUser.Text = "Пользовательский"
        Me.rbPeriodUser.UseVisualStyleBackColor = True
        '
        'rbPeriodDay
        '
        Me.rbPeriodDay.AutoSize = True
        Me.TableLayoutPanel3.SetColumnSpan(Me.rbPeriodDay, 2)
        Me.rbPeriodDay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbPeriodDay.Location = New System.Drawing.Point(3, 30)
        Me.rbPeriodDay.Name = "rbPeriodDay"
        Me.rbPeriodDay.Size = New System.Drawing.Size(364, 21)
        Me.rbPeriodDay.TabIndex = 1
        Me.rbPeriodDay.Text = "День"
        Me.rbPeriodDay.UseVisualStyleBackColor = True
        '
        'tbPeriod
        '
        Me.tbPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbPeriod.Enabled = False
        Me.tbPeriod.Location = New System.Drawing.Point(116, 138)
        Me.tbPeriod.Name = "tbPeriod"
        Me.tbPeriod.Size = New System.Drawing.Size(251, 20)
        Me.tbPeriod.TabIndex = 5
        Me.tbPeriod.Text = "10080"
        Me.tbPeriod.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tc
        '
        Me.tc.Controls.Add(Me.tpMain)
        Me.tc.Controls.Add(Me.tpWorkflowRules)
        Me.tc.Controls.Add(Me.tpScheme)
        Me.tc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tc.Location = New System.Drawing.Point(0, 50)
        Me.tc.Name = "tc"
        Me.tc.SelectedIndex = 0
        Me.tc.Size = New System.Drawing.Size(900, 587)
        Me.tc.TabIndex = 2
        '
        'tpMain
        '
        Me.tpMain.Controls.Add(Me.TableLayoutPanel1)
        Me.tpMain.Location = New System.Drawing.Point(4, 22)
        Me.tpMain.Name = "tpMain"
        Me.tpMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMain.Size = New System.Drawing.Size(892, 561)
        Me.tpMain.TabIndex = 0
        Me.tpMain.Text = "Основные настройки"
        Me.tpMain.UseVisualStyleBackColor = True
        '
        'tpWorkflowRules
        '
        Me.tpWorkflowRules.Controls.Add(Me.TableLayoutPanel4)
        Me.tpWorkflowRules.Location = New System.Drawing.Point(4, 22)
        Me.tpWorkflowRules.Name = "tpWorkflowRules"
        Me.tpWorkflowRules.Size = New System.Drawing.Size(892, 561)
        Me.tpWorkflowRules.TabIndex = 2
        Me.tpWorkflowRules.Text = "Правила документооборота"
        Me.tpWorkflowRules.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 342.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 550.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.rbResourceForm, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.rbResponsibleForm, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.rbFullForm, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.tbFullFormFolder, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.gbUsers, 0, 3)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(892, 561)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'rbResourceForm
        '
        Me.rbResourceForm.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.rbResourceForm, 2)
        Me.rbResourceForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbResourceForm.Location = New System.Drawing.Point(3, 57)
        Me.rbResourceForm.Name = "rbResourceForm"
        Me.rbResourceForm.Size = New System.Drawing.Size(886, 21)
        Me.rbResourceForm.TabIndex = 0
        Me.rbResourceForm.Text = "Разбить форму на отдельные формы по исполнителям (ресурсам)"
        Me.rbResourceForm.UseVisualStyleBackColor = True
        '
        'rbResponsibleForm
        '
        Me.rbResponsibleForm.AutoSize = True
        Me.TableLayoutPanel4.SetColumnSpan(Me.rbResponsibleForm, 2)
        Me.rbResponsibleForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbResponsibleForm.Location = New System.Drawing.Point(3, 30)
        Me.rbResponsibleForm.Name = "rbResponsibleForm"
        Me.rbResponsibleForm.Size = New System.Drawing.Size(886, 21)
        Me.rbResponsibleForm.TabIndex = 1
        Me.rbResponsibleForm.Text = "Разбить форму на отдельные формы по ответственным"
        Me.rbResponsibleForm.UseVisualStyleBackColor = True
        '
        'rbFullForm
        '
        Me.rbFullForm.AutoSize = True
        Me.rbFullForm.Checked = True
        Me.rbFullForm.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbFullForm.Location = New System.Drawing.Point(3, 3)
        Me.rbFullForm.Name = "rbFullForm"
        Me.rbFullForm.Size = New System.Drawing.Size(336, 21)
        Me.rbFullForm.TabIndex = 4
        Me.rbFullForm.TabStop = True
        Me.rbFullForm.Text = "Форма создается целиком по проекту и адресуется в папку"
        Me.rbFullForm.UseVisualStyleBackColor = True
        '
        'tbFullFormFolder
        '
        Me.tbFullFormFolder.Location = New System.Drawing.Point(345, 3)
        Me.tbFullFormFolder.Name = "tbFullFormFolder"
        Me.tbFullFormFolder.Size = New System.Drawing.Size(208, 20)
        Me.tbFullFormFolder.TabIndex = 2
        '
        'gbUsers
        '
        Me.TableLayoutPanel4.SetColumnSpan(Me.gbUsers, 2)
        Me.gbUsers.Controls.Add(Me.TableLayoutPanel6)
        Me.gbUsers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbUsers.Location = New System.Drawing.Point(3, 84)
        Me.gbUsers.Name = "gbUsers"
        Me.gbUsers.Size = New System.Drawing.Size(886, 474)
        Me.gbUsers.TabIndex = 5
        Me.gbUsers.TabStop = False
        Me.gbUsers.Text = "Выбор пользователей:"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 2
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 223.0!))
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.dgvUsers, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.cbResourceScheme, 1, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(880, 455)
        Me.TableLayoutPanel6.TabIndex = 3
        '
        'dgvUsers
        '
        Me.dgvUsers.AllowUserToAddRows = False
        Me.dgvUsers.AllowUserToDeleteRows = False
        Me.dgvUsers.AllowUserToOrderColumns = True
        Me.dgvUsers.AllowUserToResizeRows = False
        Me.dgvUsers.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvUsers.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvUsers.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUsers.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colUserCode, Me.colIsSelected, Me.colUserName, Me.colPath})
        Me.TableLayoutPanel6.SetColumnSpan(Me.dgvUsers, 2)
        Me.dgvUsers.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvUsers.Location = New System.Drawing.Point(3, 30)
        Me.dgvUsers.MultiSelect = False
        Me.dgvUsers.Name = "dgvUsers"
        Me.dgvUsers.RowHeadersVisible = False
        Me.dgvUsers.Size = New System.Drawing.Size(874, 422)
        Me.dgvUsers.TabIndex = 14
        '
        'colUserCode
        '
        Me.colUserCode.DataPropertyName = "Code"
        Me.colUserCode.HeaderText = "Code"
        Me.colUserCode.Name = "colUserCode"
        Me.colUserCode.Visible = False
        '
        'colIsSelected
        '
        Me.colIsSelected.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colIsSelected.DataPropertyName = "IsSelected"
        Me.colIsSelected.FillWeight = 20.0!
        Me.colIsSelected.HeaderText = ""
        Me.colIsSelected.MinimumWidth = 25
        Me.colIsSelected.Name = "colIsSelected"
        Me.colIsSelected.Width = 25
        '
        'colUserName
        '
        Me.colUserName.DataPropertyName = "Name"
        Me.colUserName.HeaderText = "Пользователь"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.ReadOnly = True
        '
        'colPath
        '
        Me.colPath.DataPropertyName = "Path"
        Me.colPath.HeaderText = "Путь"
        Me.colPath.Name = "colPath"
        Me.colPath.ReadOnly = True
        '
        'cbResourceScheme
        '
        Me.cbResourceScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbResourceScheme.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbResourceScheme.FormattingEnabled = True
        Me.cbResourceScheme.Location = New System.Drawing.Point(226, 3)
        Me.cbResourceScheme.Name = "cbResourceScheme"
        Me.cbResourceScheme.Size = New System.Drawing.Size(651, 21)
        Me.cbResourceScheme.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(3, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(217, 27)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Список пользователей представления:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tpScheme
        '
        Me.tpScheme.Controls.Add(Me.TableLayoutPanel5)
        Me.tpScheme.Location = New System.Drawing.Point(4, 22)
        Me.tpScheme.Name = "tpScheme"
        Me.tpScheme.Padding = New System.Windows.Forms.Padding(3)
        Me.tpScheme.Size = New System.Drawing.Size(892, 561)
        Me.tpScheme.TabIndex = 1
        Me.tpScheme.Text = "Представления"
        Me.tpScheme.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 2
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.dgvScheme, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Label3, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.Label6, 1, 3)
        Me.TableLayoutPanel5.Controls.Add(Me.dgvSelectedScheme, 1, 4)
        Me.TableLayoutPanel5.Controls.Add(Me.bDel, 0, 5)
        Me.TableLayoutPanel5.Controls.Add(Me.bUp, 0, 6)
        Me.TableLayoutPanel5.Controls.Add(Me.bDown, 0, 7)
        Me.TableLayoutPanel5.Controls.Add(Me.bAddScheme, 0, 2)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 9
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 40.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 24.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(886, 555)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'dgvScheme
        '
        Me.dgvScheme.AllowUserToAddRows = False
        Me.dgvScheme.AllowUserToDeleteRows = False
        Me.dgvScheme.AllowUserToOrderColumns = True
        Me.dgvScheme.AllowUserToResizeRows = False
        Me.dgvScheme.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvScheme.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvScheme.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvScheme.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colId, Me.colCompositeClass, Me.colSchemeClass, Me.colSIcon, Me.colSchemeName, Me.ColTableId, Me.ColBookId, Me.ColSheetId, Me.ColStartCell})
        Me.TableLayoutPanel5.SetColumnSpan(Me.dgvScheme, 2)
        Me.dgvScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvScheme.Location = New System.Drawing.Point(3, 30)
        Me.dgvScheme.MultiSelect = False
        Me.dgvScheme.Name = "dgvScheme"
        Me.dgvScheme.ReadOnly = True
        Me.dgvScheme.RowHeadersVisible = False
        Me.dgvScheme.Size = New System.Drawing.Size(880, 135)
        Me.dgvScheme.TabIndex = 6
        '
        'colId
        '
        Me.colId.DataPropertyName = "Id"
        Me.colId.HeaderText = "Id"
        Me.colId.Name = "colId"
        Me.colId.ReadOnly = True
        Me.colId.Visible = False
        '
        'colCompositeClass
        '
        Me.colCompositeClass.DataPropertyName = "CompositeClass"
        Me.colCompositeClass.HeaderText = "CompositeClass"
        Me.colCompositeClass.Name = "colCompositeClass"
        Me.colCompositeClass.ReadOnly = True
        Me.colCompositeClass.Visible = False
        '
        'colSchemeClass
        '
        Me.colSchemeClass.DataPropertyName = "SchemeClass"
        Me.colSchemeClass.HeaderText = "SchemeClass"
        Me.colSchemeClass.Name = "colSchemeClass"
        Me.colSchemeClass.ReadOnly = True
        Me.colSchemeClass.Visible = False
        '
        'colSIcon
        '
        Me.colSIcon.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colSIcon.HeaderText = ""
        Me.colSIcon.Image = My.Resources.Images.CleanBackground
        Me.colSIcon.MinimumWidth = 19
        Me.colSIcon.Name = "colSIcon"
        Me.colSIcon.ReadOnly = True
        Me.colSIcon.Width = 19
        '
        'colSchemeName
        '
        Me.colSchemeName.DataPropertyName = "SchemeName"
        Me.colSchemeName.HeaderText = "Название"
        Me.colSchemeName.Name = "colSchemeName"
        Me.colSchemeName.ReadOnly = True
        '
        'ColTableId
        '
        Me.ColTableId.DataPropertyName = "TableId"
        Me.ColTableId.HeaderText = "TableId"
        Me.ColTableId.Name = "ColTableId"
        Me.ColTableId.ReadOnly = True
        Me.ColTableId.Visible = False
        '
        'ColBookId
        '
        Me.ColBookId.DataPropertyName = "BookId"
        Me.ColBookId.HeaderText = "BookId"
        Me.ColBookId.Name = "ColBookId"
        Me.ColBookId.ReadOnly = True
        Me.ColBookId.Visible = False
        '
        'ColSheetId
        '
        Me.ColSheetId.DataPropertyName = "SheetId"
        Me.ColSheetId.HeaderText = "SheetId"
        Me.ColSheetId.Name = "ColSheetId"
        Me.ColSheetId.ReadOnly = True
        Me.ColSheetId.Visible = False
        '
        'ColStartCell
        '
        Me.ColStartCell.DataPropertyName = "StartCell"
        Me.ColStartCell.HeaderText = "StartCell"
        Me.ColStartCell.Name = "ColStartCell"
        Me.ColStartCell.ReadOnly = True
        Me.ColStartCell.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.TableLayoutPanel5.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(880, 27)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Список представлений:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Location = New System.Drawing.Point(34, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(849, 27)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Список выбранных представлений:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'dgvSelectedScheme
        '
        Me.dgvSelectedScheme.AllowUserToAddRows = False
        Me.dgvSelectedScheme.AllowUserToDeleteRows = False
        Me.dgvSelectedScheme.AllowUserToOrderColumns = True
        Me.dgvSelectedScheme.AllowUserToResizeRows = False
        Me.dgvSelectedScheme.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvSelectedScheme.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvSelectedScheme.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvSelectedScheme.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSSIcon, Me.colFormSchemeId, Me.colNumber, Me.colUserSchemeId, Me.colUserSchemeName, Me.colSheetName, Me.colCountNewRow, Me.colIsReadOnly})
        Me.dgvSelectedScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvSelectedScheme.Location = New System.Drawing.Point(34, 229)
        Me.dgvSelectedScheme.MultiSelect = False
        Me.dgvSelectedScheme.Name = "dgvSelectedScheme"
        Me.dgvSelectedScheme.RowHeadersVisible = False
        Me.TableLayoutPanel5.SetRowSpan(Me.dgvSelectedScheme, 5)
        Me.dgvSelectedScheme.Size = New System.Drawing.Size(849, 323)
        Me.dgvSelectedScheme.TabIndex = 8
        '
        'colSSIcon
        '
        Me.colSSIcon.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colSSIcon.HeaderText = ""
        Me.colSSIcon.Image = My.Resources.Images.CleanBackground
        Me.colSSIcon.MinimumWidth = 19
        Me.colSSIcon.Name = "colSSIcon"
        Me.colSSIcon.Width = 19
        '
        'colFormSchemeId
        '
        Me.colFormSchemeId.DataPropertyName = "Id"
        Me.colFormSchemeId.HeaderText = "Id"
        Me.colFormSchemeId.Name = "colFormSchemeId"
        Me.colFormSchemeId.Visible = False
        '
        'colNumber
        '
        Me.colNumber.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colNumber.DataPropertyName = "Number"
        Me.colNumber.FillWeight = 40.0!
        Me.colNumber.HeaderText = "№"
        Me.colNumber.MinimumWidth = 40
        Me.colNumber.Name = "colNumber"
        Me.colNumber.Width = 40
        '
        'colUserSchemeId
        '
        Me.colUserSchemeId.DataPropertyName = "UserSchemeId"
        Me.colUserSchemeId.HeaderText = "UserSchemeId"
        Me.colUserSchemeId.Name = "colUserSchemeId"
        Me.colUserSchemeId.Visible = False
        '
        'colUserSchemeName
        '
        Me.colUserSchemeName.DataPropertyName = "UserSchemeName"
        Me.colUserSchemeName.FillWeight = 26.4714!
        Me.colUserSchemeName.HeaderText = "Название представления"
        Me.colUserSchemeName.Name = "colUserSchemeName"
        Me.colUserSchemeName.ReadOnly = True
        '
        'colSheetName
        '
        Me.colSheetName.DataPropertyName = "SheetName"
        Me.colSheetName.FillWeight = 26.4714!
        Me.colSheetName.HeaderText = "Название листа Excel"
        Me.colSheetName.Name = "colSheetName"
        '
        'colCountNewRow
        '
        Me.colCountNewRow.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colCountNewRow.DataPropertyName = "CountNewRow"
        Me.colCountNewRow.FillWeight = 160.0!
        Me.colCountNewRow.HeaderText = "Количество новых строк"
        Me.colCountNewRow.MinimumWidth = 160
        Me.colCountNewRow.Name = "colCountNewRow"
        Me.colCountNewRow.Width = 160
        '
        'colIsReadOnly
        '
        Me.colIsReadOnly.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.colIsReadOnly.DataPropertyName = "IsReadOnly"
        Me.colIsReadOnly.HeaderText = "Читать"
        Me.colIsReadOnly.Name = "colIsReadOnly"
        Me.colIsReadOnly.Width = 49
        '
        'bDel
        '
        Me.bDel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bDel.Image = My.Resources.Images.DelField
        Me.bDel.Location = New System.Drawing.Point(3, 253)
        Me.bDel.Name = "bDel"
        Me.bDel.Size = New System.Drawing.Size(25, 25)
        Me.bDel.TabIndex = 10
        Me.bDel.UseVisualStyleBackColor = True
        '
        'bUp
        '
        Me.bUp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bUp.Image = My.Resources.Images.UpField
        Me.bUp.Location = New System.Drawing.Point(3, 284)
        Me.bUp.Name = "bUp"
        Me.bUp.Size = New System.Drawing.Size(25, 25)
        Me.bUp.TabIndex = 11
        Me.bUp.UseVisualStyleBackColor = True
        '
        'bDown
        '
        Me.bDown.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bDown.Image = My.Resources.Images.DownField
        Me.bDown.Location = New System.Drawing.Point(3, 315)
        Me.bDown.Name = "bDown"
        Me.bDown.Size = New System.Drawing.Size(25, 25)
        Me.bDown.TabIndex = 12
        Me.bDown.UseVisualStyleBackColor = True
        '
        'bAddScheme
        '
        Me.TableLayoutPanel5.SetColumnSpan(Me.bAddScheme, 2)
        Me.bAddScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bAddScheme.Location = New System.Drawing.Point(3, 171)
        Me.bAddScheme.Name = "bAddScheme"
        Me.bAddScheme.Size = New System.Drawing.Size(880, 25)
        Me.bAddScheme.TabIndex = 13
        Me.bAddScheme.Text = "Добавить представление"
        Me.bAddScheme.UseVisualStyleBackColor = True
        '
        'ofd
        '
        Me.ofd.FileName = "OpenFileDialog1"
        '
        'FormEditorControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.tc)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "FormEditorControl"
        Me.Size = New System.Drawing.Size(900, 637)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.gbRefreshPeriod.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.gbPeriod.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.tc.ResumeLayout(False)
        Me.tpMain.ResumeLayout(False)
        Me.tpWorkflowRules.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.gbUsers.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        CType(Me.dgvUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpScheme.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.TableLayoutPanel5.PerformLayout()
        CType(Me.dgvScheme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvSelectedScheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents tsbCancel As ToolStripButton
    Friend WithEvents tsbSave As ToolStripButton
    Friend WithEvents tslCaption As ToolStripLabel
    Friend WithEvents tbName As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents cbStartDate As CheckBox
    Friend WithEvents dtpStartDate As DateTimePicker
    Friend WithEvents cbCreateNewScheme As CheckBox
    Friend WithEvents gbPeriod As GroupBox
    Friend WithEvents TableLayoutPanel3 As TableLayoutPanel
    Friend WithEvents rbPeriodWeek As RadioButton
    Friend WithEvents rbPeriodRequest As RadioButton
    Friend WithEvents rbPeriodHour As RadioButton
    Friend WithEvents Label2 As Label
    Friend WithEvents rbPeriodUser As RadioButton
    Friend WithEvents rbPeriodDay As RadioButton
    Friend WithEvents tbPeriod As TextBox
    Friend WithEvents tc As TabControl
    Friend WithEvents tpMain As TabPage
    Friend WithEvents tpScheme As TabPage
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents dgvScheme As DataGridView
    Friend WithEvents Label3 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents dgvSelectedScheme As DataGridView
    Friend WithEvents bDel As Button
    Friend WithEvents bUp As Button
    Friend WithEvents bDown As Button
    Friend WithEvents gbRefreshPeriod As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents Label4 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents rtbDescription As RichTextBox
    Friend WithEvents tbTemplatePath As TextBox
    Friend WithEvents bSelectTemplate As Button
    Friend WithEvents ofd As OpenFileDialog
    Friend WithEvents bAddScheme As Button
    Friend WithEvents cbProcessor As ComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents colId As DataGridViewTextBoxColumn
    Friend WithEvents colCompositeClass As DataGridViewTextBoxColumn
    Friend WithEvents colSchemeClass As DataGridViewTextBoxColumn
    Friend WithEvents colSIcon As DataGridViewImageColumn
    Friend WithEvents colSchemeName As DataGridViewTextBoxColumn
    Friend WithEvents ColTableId As DataGridViewTextBoxColumn
    Friend WithEvents ColBookId As DataGridViewTextBoxColumn
    Friend WithEvents ColSheetId As DataGridViewTextBoxColumn
    Friend WithEvents ColStartCell As DataGridViewTextBoxColumn
    Friend WithEvents colSSIcon As DataGridViewImageColumn
    Friend WithEvents colFormSchemeId As DataGridViewTextBoxColumn
    Friend WithEvents colNumber As DataGridViewTextBoxColumn
    Friend WithEvents colUserSchemeId As DataGridViewTextBoxColumn
    Friend WithEvents colUserSchemeName As DataGridViewTextBoxColumn
    Friend WithEvents colSheetName As DataGridViewTextBoxColumn
    Friend WithEvents colCountNewRow As DataGridViewTextBoxColumn
    Friend WithEvents colIsReadOnly As DataGridViewCheckBoxColumn
    Friend WithEvents tpWorkflowRules As TabPage
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents rbResourceForm As RadioButton
    Friend WithEvents rbResponsibleForm As RadioButton
    Friend WithEvents tbFullFormFolder As TextBox
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents Label5 As Label
    Friend WithEvents rbFullForm As RadioButton
    Friend WithEvents cbResourceScheme As ComboBox
    Friend WithEvents dgvUsers As DataGridView
    Friend WithEvents colUserCode As DataGridViewTextBoxColumn
    Friend WithEvents colIsSelected As DataGridViewCheckBoxColumn
    Friend WithEvents colUserName As DataGridViewTextBoxColumn
    Friend WithEvents colPath As DataGridViewTextBoxColumn
    Friend WithEvents gbUsers As GroupBox
End Class
