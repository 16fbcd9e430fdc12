<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SchemeEditorMdControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchemeEditorMdControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbMTable = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbSchemeName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cbDTable = New System.Windows.Forms.ComboBox()
        Me.tcFields = New System.Windows.Forms.TabControl()
        Me.tbMFields = New System.Windows.Forms.TabPage()
        Me.sfcM = New UltraXLS.SchemeFieldControl()
        Me.tbDFields = New System.Windows.Forms.TabPage()
        Me.sfcD = New UltraXLS.SchemeFieldControl()
        Me.tpFieldsTimeScale = New System.Windows.Forms.TabPage()
        Me.sfcTS = New UltraXLS.SchemeFieldControl()
        Me.cbTimeScale = New System.Windows.Forms.CheckBox()
        Me.tc = New System.Windows.Forms.TabControl()
        Me.tbMainSettings = New System.Windows.Forms.TabPage()
        Me.tpSQLSettings = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.rtbScript = New System.Windows.Forms.RichTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbMasterProc = New System.Windows.Forms.RadioButton()
        Me.rbMasterTrigger = New System.Windows.Forms.RadioButton()
        Me.rbDetailTrigger = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.bGenerateScript = New System.Windows.Forms.Button()
        Me.bCheckScript = New System.Windows.Forms.Button()
        Me.tpSecurity = New System.Windows.Forms.TabPage()
        Me.securityControl = New UltraXLS.SchemeSecurity()
        Me.tpTimeScaleData = New System.Windows.Forms.TabPage()
        Me.ts = New UltraXLS.TimeScale()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tslCaption = New System.Windows.Forms.ToolStripLabel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tcFields.SuspendLayout()
        Me.tbMFields.SuspendLayout()
        Me.tbDFields.SuspendLayout()
        Me.tpFieldsTimeScale.SuspendLayout()
        Me.tc.SuspendLayout()
        Me.tbMainSettings.SuspendLayout()
        Me.tpSQLSettings.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        Me.tpSecurity.SuspendLayout()
        Me.tpTimeScaleData.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 150.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbMTable, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbSchemeName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cbDTable, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tcFields, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.cbTimeScale, 1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(734, 511)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Таблица мастер:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbMTable
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbMTable, 3)
        Me.cbMTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbMTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbMTable.FormattingEnabled = True
        Me.cbMTable.Location = New System.Drawing.Point(153, 30)
        Me.cbMTable.Name = "cbMTable"
        Me.cbMTable.Size = New System.Drawing.Size(578, 21)
        Me.cbMTable.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 27)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Название представления:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbSchemeName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbSchemeName, 3)
        Me.tbSchemeName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbSchemeName.Location = New System.Drawing.Point(153, 3)
        Me.tbSchemeName.Name = "tbSchemeName"
        Me.tbSchemeName.Size = New System.Drawing.Size(578, 20)
        Me.tbSchemeName.TabIndex = 3
        Me.tbSchemeName.Text = "Новое составное представление"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(3, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 27)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Таблица детализации:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbDTable
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbDTable, 3)
        Me.cbDTable.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbDTable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbDTable.FormattingEnabled = True
        Me.cbDTable.Location = New System.Drawing.Point(153, 57)
        Me.cbDTable.Name = "cbDTable"
        Me.cbDTable.Size = New System.Drawing.Size(578, 21)
        Me.cbDTable.TabIndex = 5
        '
        'tcFields
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tcFields, 4)
        Me.tcFields.Controls.Add(Me.tbMFields)
        Me.tcFields.Controls.Add(Me.tbDFields)
        Me.tcFields.Controls.Add(Me.tpFieldsTimeScale)
        Me.tcFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcFields.Location = New System.Drawing.Point(3, 111)
        Me.tcFields.Name = "tcFields"
        Me.tcFields.SelectedIndex = 0
        Me.tcFields.Size = New System.Drawing.Size(728, 397)
        Me.tcFields.TabIndex = 8
        '
        'tbMFields
        '
        Me.tbMFields.Controls.Add(Me.sfcM)
        Me.tbMFields.Location = New System.Drawing.Point(4, 22)
        Me.tbMFields.Name = "tbMFields"
        Me.tbMFields.Padding = New System.Windows.Forms.Padding(3)
        Me.tbMFields.Size = New System.Drawing.Size(720, 371)
        Me.tbMFields.TabIndex = 0
        Me.tbMFields.Text = "Поля таблицы мастера"
        Me.tbMFields.UseVisualStyleBackColor = True
        '
        'sfcM
        '
        Me.sfcM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sfcM.Location = New System.Drawing.Point(3, 3)
        Me.sfcM.Name = "sfcM"
        Me.sfcM.Size = New System.Drawing.Size(714, 365)
        Me.sfcM.TabIndex = 0
        '
        'tbDFields
        '
        Me.tbDFields.Controls.Add(Me.sfcD)
        Me.tbDFields.Location = New System.Drawing.Point(4, 22)
        Me.tbDFields.Name = "tbDFields"
        Me.tbDFields.Padding = New System.Windows.Forms.Padding(3)
        Me.tbDFields.Size = New System.Drawing.Size(720, 371)
        Me.tbDFields.TabIndex = 1
        Me.tbDFields.Text = "Поля таблицы детализации"
        Me.tbDFields.UseVisualStyleBackColor = True
        '
        'sfcD
        '
        Me.sfcD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sfcD.Location = New System.Drawing.Point(3, 3)
        Me.sfcD.Name = "sfcD"
        Me.sfcD.Size = New System.Drawing.Size(714, 365)
        Me.sfcD.TabIndex = 0
        '
        'tpFieldsTimeScale
        '
        Me.tpFieldsTimeScale.Controls.Add(Me.sfcTS)
        Me.tpFieldsTimeScale.Location = New System.Drawing.Point(4, 22)
        Me.tpFieldsTimeScale.Name = "tpFieldsTimeScale"
        Me.tpFieldsTimeScale.Padding = New System.Windows.Forms.Padding(3)
        Me.tpFieldsTimeScale.Size = New System.Drawing.Size(720, 371)
        Me.tpFieldsTimeScale.TabIndex = 2
        Me.tpFieldsTimeScale.Text = "Повременные поля"
        Me.tpFieldsTimeScale.UseVisualStyleBackColor = True
        '
        'sfcTS
        '
        Me.sfcTS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sfcTS.Location = New System.Drawing.Point(3, 3)
        Me.sfcTS.Name = "sfcTS"
        Me.sfcTS.Size = New System.Drawing.Size(714, 365)
        Me.sfcTS.TabIndex = 0
        '
        'cbTimeScale
        '
        Me.cbTimeScale.AutoSize = True
        Me.cbTimeScale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbTimeScale.Location = New System.Drawing.Point(153, 84)
        Me.cbTimeScale.Name = "cbTimeScale"
        Me.cbTimeScale.Size = New System.Drawing.Size(416, 21)
        Me.cbTimeScale.TabIndex = 9
        Me.cbTimeScale.Text = "Повременные данные"
        Me.cbTimeScale.UseVisualStyleBackColor = True
        '
        'tc
        '
        Me.tc.Controls.Add(Me.tbMainSettings)
        Me.tc.Controls.Add(Me.tpSQLSettings)
        Me.tc.Controls.Add(Me.tpSecurity)
        Me.tc.Controls.Add(Me.tpTimeScaleData)
        Me.tc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tc.Location = New System.Drawing.Point(0, 50)
        Me.tc.Name = "tc"
        Me.tc.SelectedIndex = 0
        Me.tc.Size = New System.Drawing.Size(748, 543)
        Me.tc.TabIndex = 1
        '
        'tbMainSettings
        '
        Me.tbMainSettings.Controls.Add(Me.TableLayoutPanel1)
        Me.tbMainSettings.Location = New System.Drawing.Point(4, 22)
        Me.tbMainSettings.Name = "tbMainSettings"
        Me.tbMainSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tbMainSettings.Size = New System.Drawing.Size(740, 517)
        Me.tbMainSettings.TabIndex = 0
        Me.tbMainSettings.Text = "Основные настройки"
        Me.tbMainSettings.UseVisualStyleBackColor = True
        '
        'tpSQLSettings
        '
        Me.tpSQLSettings.Controls.Add(Me.TableLayoutPanel4)
        Me.tpSQLSettings.Location = New System.Drawing.Point(4, 22)
        Me.tpSQLSettings.Name = "tpSQLSettings"
        Me.tpSQLSettings.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSQLSettings.Size = New System.Drawing.Size(740, 517)
        Me.tpSQLSettings.TabIndex = 1
        Me.tpSQLSettings.Text = "SQL-команды"
        Me.tpSQLSettings.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.rtbScript, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(734, 511)
        Me.TableLayoutPanel4.TabIndex = 1
        '
        'rtbScript
        '
        Me.rtbScript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbScript.Location = New System.Drawing.Point(3, 140)
        Me.rtbScript.Name = "rtbScript"
        Me.rtbScript.Size = New System.Drawing.Size(728, 368)
        Me.rtbScript.TabIndex = 0
        Me.rtbScript.Text = ""
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Location = New System.Drawing.Point(3, 110)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(728, 27)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Скрипт:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 224.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 242.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.GroupBox2, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(728, 104)
        Me.TableLayoutPanel5.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 98)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Выберите скрипт:"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.rbMasterProc, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.rbMasterTrigger, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.rbDetailTrigger, 0, 2)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 3
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(212, 79)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'rbMasterProc
        '
        Me.rbMasterProc.AutoSize = True
        Me.rbMasterProc.Checked = True
        Me.rbMasterProc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbMasterProc.Location = New System.Drawing.Point(3, 3)
        Me.rbMasterProc.Name = "rbMasterProc"
        Me.rbMasterProc.Size = New System.Drawing.Size(206, 20)
        Me.rbMasterProc.TabIndex = 0
        Me.rbMasterProc.TabStop = True
        Me.rbMasterProc.Text = "Процедура мастер представления"
        Me.rbMasterProc.UseVisualStyleBackColor = True
        '
        'rbMasterTrigger
        '
        Me.rbMasterTrigger.AutoSize = True
        Me.rbMasterTrigger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbMasterTrigger.Location = New System.Drawing.Point(3, 29)
        Me.rbMasterTrigger.Name = "rbMasterTrigger"
        Me.rbMasterTrigger.Size = New System.Drawing.Size(206, 20)
        Me.rbMasterTrigger.TabIndex = 1
        Me.rbMasterTrigger.TabStop = True
        Me.rbMasterTrigger.Text = "Триггер мастер представления"
        Me.rbMasterTrigger.UseVisualStyleBackColor = True
        '
        'rbDetailTrigger
        '
        Me.rbDetailTrigger.AutoSize = True
        Me.rbDetailTrigger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbDetailTrigger.Location = New System.Drawing.Point(3, 55)
        Me.rbDetailTrigger.Name = "rbDetailTrigger"
        Me.rbDetailTrigger.Size = New System.Drawing.Size(206, 21)
        Me.rbDetailTrigger.TabIndex = 2
        Me.rbDetailTrigger.TabStop = True
        Me.rbDetailTrigger.Text = "Триггер детал-го представления"
        Me.rbDetailTrigger.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(227, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(236, 98)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Действия:"
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.bGenerateScript, 0, 0)
        Me.TableLayoutPanel7.Controls.Add(Me.bCheckScript, 0, 1)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(230, 79)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'bGenerateScript
        '
        Me.bGenerateScript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bGenerateScript.Location = New System.Drawing.Point(3, 3)
        Me.bGenerateScript.Name = "bGenerateScript"
        Me.bGenerateScript.Size = New System.Drawing.Size(224, 33)
        Me.bGenerateScript.TabIndex = 0
        Me.bGenerateScript.Text = "Генерировать скрипт по умолчанию"
        Me.bGenerateScript.UseVisualStyleBackColor = True
        '
        'bCheckScript
        '
        Me.bCheckScript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bCheckScript.Location = New System.Drawing.Point(3, 42)
        Me.bCheckScript.Name = "bCheckScript"
        Me.bCheckScript.Size = New System.Drawing.Size(224, 34)
        Me.bCheckScript.TabIndex = 1
        Me.bCheckScript.Text = "Проверить синтаксис скрипта"
        Me.bCheckScript.UseVisualStyleBackColor = True
        '
        'tpSecurity
        '
        Me.tpSecurity.Controls.Add(Me.securityControl)
        Me.tpSecurity.Location = New System.Drawing.Point(4, 22)
        Me.tpSecurity.Name = "tpSecurity"
        Me.tpSecurity.Padding = New System.Windows.Forms.Padding(3)
        Me.tpSecurity.Size = New System.Drawing.Size(740, 517)
        Me.tpSecurity.TabIndex = 2
        Me.tpSecurity.Text = "Права доступа"
        Me.tpSecurity.UseVisualStyleBackColor = True
        '
        'securityControl
        '
        Me.securityControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.securityControl.Location = New System.Drawing.Point(3, 3)
        Me.securityControl.Name = "securityControl"
        Me.securityControl.Size = New System.Drawing.Size(734, 511)
        Me.securityControl.TabIndex = 0
        '
        'tpTimeScaleData
        '
        Me.tpTimeScaleData.Controls.Add(Me.ts)
        Me.tpTimeScaleData.Location = New System.Drawing.Point(4, 22)
        Me.tpTimeScaleData.Name = "tpTimeScaleData"
        Me.tpTimeScaleData.Padding = New System.Windows.Forms.Padding(3)
        Me.tpTimeScaleData.Size = New System.Drawing.Size(740, 517)
        Me.tpTimeScaleData.TabIndex = 3
        Me.tpTimeScaleData.Text = "Повременные данные"
        Me.tpTimeScaleData.UseVisualStyleBackColor = True
        '
        'ts
        '
        Me.ts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ts.Location = New System.Drawing.Point(3, 3)
        Me.ts.Name = "ts"
        Me.ts.Size = New System.Drawing.Size(734, 511)
        Me.ts.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.tsbSave, Me.tslCaption})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(748, 50)
        Me.ToolStrip1.TabIndex = 2
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'tsbCancel
        '
        Me.tsbCancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbCancel.Image = CType(resources.GetObject("tsbCancel.Image"), System.Drawing.Image)
        Me.tsbCancel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbCancel.Name = "tsbCancel"
        Me.tsbCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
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
        Me.tsbSave.RightToLeft = System.Windows.Forms.RightToLeft.No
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
        'SchemeEditorMdControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.tc)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "SchemeEditorMdControl"
        Me.Size = New System.Drawing.Size(748, 593)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tcFields.ResumeLayout(False)
        Me.tbMFields.ResumeLayout(False)
        Me.tbDFields.ResumeLayout(False)
        Me.tpFieldsTimeScale.ResumeLayout(False)
        Me.tc.ResumeLayout(False)
        Me.tbMainSettings.ResumeLayout(False)
        Me.tpSQLSettings.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.TableLayoutPanel5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        Me.TableLayoutPanel6.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        Me.tpSecurity.ResumeLayout(False)
        Me.tpTimeScaleData.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents cbMTable As ComboBox
    Friend WithEvents Label2 As Label
    Friend WithEvents tbSchemeName As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents cbDTable As ComboBox
    Friend WithEvents tcFields As TabControl
    Friend WithEvents tbMFields As TabPage
    Friend WithEvents tbDFields As TabPage
    Friend WithEvents sfcM As SchemeFieldControl
    Friend WithEvents sfcD As SchemeFieldControl
    Friend WithEvents tc As TabControl
    Friend WithEvents tbMainSettings As TabPage
    Friend WithEvents tpSQLSettings As TabPage
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents rtbScript As RichTextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents rbMasterProc As RadioButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents bGenerateScript As Button
    Friend WithEvents bCheckScript As Button
    Friend WithEvents rbMasterTrigger As RadioButton
    Friend WithEvents rbDetailTrigger As RadioButton
    Friend WithEvents tpSecurity As TabPage
    Friend WithEvents securityControl As SchemeSecurity
    Friend WithEvents tpTimeScaleData As TabPage
    Friend WithEvents ts As TimeScale
    Friend WithEvents cbTimeScale As CheckBox
    Friend WithEvents tpFieldsTimeScale As TabPage
    Friend WithEvents sfcTS As SchemeFieldControl
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbCancel As ToolStripButton
    Friend WithEvents tsbSave As ToolStripButton
    Friend WithEvents tslCaption As ToolStripLabel
End Class
