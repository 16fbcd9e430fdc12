<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SchemeEditorControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SchemeEditorControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbSchemeName = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cbTableList = New System.Windows.Forms.ComboBox()
        Me.tcFields = New System.Windows.Forms.TabControl()
        Me.tpFields = New System.Windows.Forms.TabPage()
        Me.sfcScheme = New UltraXLS.SchemeFieldControl()
        Me.tpFieldsTimeScale = New System.Windows.Forms.TabPage()
        Me.sfcTS = New UltraXLS.SchemeFieldControl()
        Me.cbTimeScale = New System.Windows.Forms.CheckBox()
        Me.tc = New System.Windows.Forms.TabControl()
        Me.tbMainSettings = New System.Windows.Forms.TabPage()
        Me.tpSQLSettings = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.rtbScript = New System.Windows.Forms.RichTextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbView = New System.Windows.Forms.RadioButton()
        Me.rbTrigger = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.bGenerateScript = New System.Windows.Forms.Button()
        Me.bCheckScript = New System.Windows.Forms.Button()
        Me.tpSecurity = New System.Windows.Forms.TabPage()
        Me.securityControl = New UltraXLS.SchemeSecurity()
        Me.tpTimeScaleData = New System.Windows.Forms.TabPage()
        Me.ts = New UltraXLS.TimeScale()
        Me.tpFillData = New System.Windows.Forms.TabPage()
        Me.FillDataControl1 = New UltraXLS.FillDataControl()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbCancel = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tslCaption = New System.Windows.Forms.ToolStripLabel()
        Me.tsbSaveData = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.tcFields.SuspendLayout()
        Me.tpFields.SuspendLayout()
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
        Me.tpFillData.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 188.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 821.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbSchemeName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbTableList, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tcFields, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cbTimeScale, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 34.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 272.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1009, 593)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(4, 0)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(180, 34)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Название представления:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tbSchemeName
        '
        Me.tbSchemeName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbSchemeName.Location = New System.Drawing.Point(192, 4)
        Me.tbSchemeName.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbSchemeName.Name = "tbSchemeName"
        Me.tbSchemeName.Size = New System.Drawing.Size(813, 22)
        Me.tbSchemeName.TabIndex = 2
        Me.tbSchemeName.Text = "Новое представление"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.Location = New System.Drawing.Point(4, 34)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(180, 34)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Выберите таблицу:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbTableList
        '
        Me.cbTableList.DisplayMember = "AliasTable"
        Me.cbTableList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbTableList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbTableList.FormattingEnabled = True
        Me.cbTableList.Location = New System.Drawing.Point(192, 38)
        Me.cbTableList.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbTableList.Name = "cbTableList"
        Me.cbTableList.Size = New System.Drawing.Size(813, 24)
        Me.cbTableList.TabIndex = 15
        Me.cbTableList.ValueMember = "Id"
        '
        'tcFields
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tcFields, 2)
        Me.tcFields.Controls.Add(Me.tpFields)
        Me.tcFields.Controls.Add(Me.tpFieldsTimeScale)
        Me.tcFields.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tcFields.Location = New System.Drawing.Point(4, 106)
        Me.tcFields.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tcFields.Name = "tcFields"
        Me.tcFields.SelectedIndex = 0
        Me.tcFields.Size = New System.Drawing.Size(1001, 483)
        Me.tcFields.TabIndex = 17
        '
        'tpFields
        '
        Me.tpFields.Controls.Add(Me.sfcScheme)
        Me.tpFields.Location = New System.Drawing.Point(4, 25)
        Me.tpFields.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpFields.Name = "tpFields"
        Me.tpFields.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpFields.Size = New System.Drawing.Size(993, 454)
        Me.tpFields.TabIndex = 0
        Me.tpFields.Text = "Поля представления"
        Me.tpFields.UseVisualStyleBackColor = True
        '
        'sfcScheme
        '
        Me.sfcScheme.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sfcScheme.Location = New System.Drawing.Point(4, 4)
        Me.sfcScheme.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.sfcScheme.Name = "sfcScheme"
        Me.sfcScheme.Size = New System.Drawing.Size(985, 446)
        Me.sfcScheme.TabIndex = 16
        '
        'tpFieldsTimeScale
        '
        Me.tpFieldsTimeScale.Controls.Add(Me.sfcTS)
        Me.tpFieldsTimeScale.Location = New System.Drawing.Point(4, 25)
        Me.tpFieldsTimeScale.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpFieldsTimeScale.Name = "tpFieldsTimeScale"
        Me.tpFieldsTimeScale.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpFieldsTimeScale.Size = New System.Drawing.Size(993, 449)
        Me.tpFieldsTimeScale.TabIndex = 1
        Me.tpFieldsTimeScale.Text = "Повременные поля"
        Me.tpFieldsTimeScale.UseVisualStyleBackColor = True
        '
        'sfcTS
        '
        Me.sfcTS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.sfcTS.Location = New System.Drawing.Point(4, 4)
        Me.sfcTS.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.sfcTS.Name = "sfcTS"
        Me.sfcTS.Size = New System.Drawing.Size(985, 441)
        Me.sfcTS.TabIndex = 0
        '
        'cbTimeScale
        '
        Me.cbTimeScale.AutoSize = True
        Me.cbTimeScale.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbTimeScale.Location = New System.Drawing.Point(192, 72)
        Me.cbTimeScale.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.cbTimeScale.Name = "cbTimeScale"
        Me.cbTimeScale.Size = New System.Drawing.Size(813, 26)
        Me.cbTimeScale.TabIndex = 18
        Me.cbTimeScale.Text = "Повременные данные"
        Me.cbTimeScale.UseVisualStyleBackColor = True
        '
        'tc
        '
        Me.tc.Controls.Add(Me.tbMainSettings)
        Me.tc.Controls.Add(Me.tpSQLSettings)
        Me.tc.Controls.Add(Me.tpSecurity)
        Me.tc.Controls.Add(Me.tpTimeScaleData)
        Me.tc.Controls.Add(Me.tpFillData)
        Me.tc.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tc.Location = New System.Drawing.Point(0, 62)
        Me.tc.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tc.Name = "tc"
        Me.tc.SelectedIndex = 0
        Me.tc.Size = New System.Drawing.Size(1025, 630)
        Me.tc.TabIndex = 1
        '
        'tbMainSettings
        '
        Me.tbMainSettings.Controls.Add(Me.TableLayoutPanel1)
        Me.tbMainSettings.Location = New System.Drawing.Point(4, 25)
        Me.tbMainSettings.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbMainSettings.Name = "tbMainSettings"
        Me.tbMainSettings.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tbMainSettings.Size = New System.Drawing.Size(1017, 601)
        Me.tbMainSettings.TabIndex = 0
        Me.tbMainSettings.Text = "Основные настройки"
        Me.tbMainSettings.UseVisualStyleBackColor = True
        '
        'tpSQLSettings
        '
        Me.tpSQLSettings.Controls.Add(Me.TableLayoutPanel4)
        Me.tpSQLSettings.Location = New System.Drawing.Point(4, 25)
        Me.tpSQLSettings.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpSQLSettings.Name = "tpSQLSettings"
        Me.tpSQLSettings.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpSQLSettings.Size = New System.Drawing.Size(1017, 601)
        Me.tpSQLSettings.TabIndex = 1
        Me.tpSQLSettings.Text = "SQL-команды"
        Me.tpSQLSettings.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.rtbScript, 0, 2)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.TableLayoutPanel5, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 3
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 114.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(1009, 593)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'rtbScript
        '
        Me.rtbScript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbScript.Location = New System.Drawing.Point(4, 143)
        Me.rtbScript.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rtbScript.Name = "rtbScript"
        Me.rtbScript.Size = New System.Drawing.Size(1001, 446)
        Me.rtbScript.TabIndex = 0
        Me.rtbScript.Text = ""
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(4, 114)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(1001, 25)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Скрипт:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 3
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 209.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 342.0!))
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.GroupBox1, 0, 0)
        Me.TableLayoutPanel5.Controls.Add(Me.GroupBox2, 1, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(4, 4)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 1
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(1001, 106)
        Me.TableLayoutPanel5.TabIndex = 6
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel6)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox1.Location = New System.Drawing.Point(4, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(201, 98)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Выберите скрипт:"
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.rbView, 0, 0)
        Me.TableLayoutPanel6.Controls.Add(Me.rbTrigger, 0, 1)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(4, 19)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(193, 75)
        Me.TableLayoutPanel6.TabIndex = 0
        '
        'rbView
        '
        Me.rbView.AutoSize = True
        Me.rbView.Checked = True
        Me.rbView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbView.Location = New System.Drawing.Point(4, 4)
        Me.rbView.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbView.Name = "rbView"
        Me.rbView.Size = New System.Drawing.Size(185, 29)
        Me.rbView.TabIndex = 0
        Me.rbView.TabStop = True
        Me.rbView.Text = "Представление"
        Me.rbView.UseVisualStyleBackColor = True
        '
        'rbTrigger
        '
        Me.rbTrigger.AutoSize = True
        Me.rbTrigger.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbTrigger.Location = New System.Drawing.Point(4, 41)
        Me.rbTrigger.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.rbTrigger.Name = "rbTrigger"
        Me.rbTrigger.Size = New System.Drawing.Size(185, 30)
        Me.rbTrigger.TabIndex = 1
        Me.rbTrigger.Text = "Триггер"
        Me.rbTrigger.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TableLayoutPanel7)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox2.Location = New System.Drawing.Point(213, 4)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.GroupBox2.Size = New System.Drawing.Size(334, 98)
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
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(4, 19)
        Me.TableLayoutPanel7.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(326, 75)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'bGenerateScript
        '
        Me.bGenerateScript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bGenerateScript.Location = New System.Drawing.Point(4, 4)
        Me.bGenerateScript.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.bGenerateScript.Name = "bGenerateScript"
        Me.bGenerateScript.Size = New System.Drawing.Size(318, 29)
        Me.bGenerateScript.TabIndex = 0
        Me.bGenerateScript.Text = "Генерировать скрипт по умолчанию"
        Me.bGenerateScript.UseVisualStyleBackColor = True
        '
        'bCheckScript
        '
        Me.bCheckScript.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bCheckScript.Location = New System.Drawing.Point(4, 41)
        Me.bCheckScript.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.bCheckScript.Name = "bCheckScript"
        Me.bCheckScript.Size = New System.Drawing.Size(318, 30)
        Me.bCheckScript.TabIndex = 1
        Me.bCheckScript.Text = "Проверить синтаксис скрипта"
        Me.bCheckScript.UseVisualStyleBackColor = True
        '
        'tpSecurity
        '
        Me.tpSecurity.Controls.Add(Me.securityControl)
        Me.tpSecurity.Location = New System.Drawing.Point(4, 25)
        Me.tpSecurity.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpSecurity.Name = "tpSecurity"
        Me.tpSecurity.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpSecurity.Size = New System.Drawing.Size(1017, 601)
        Me.tpSecurity.TabIndex = 2
        Me.tpSecurity.Text = "Права доступа"
        Me.tpSecurity.UseVisualStyleBackColor = True
        '
        'securityControl
        '
        Me.securityControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.securityControl.Location = New System.Drawing.Point(4, 4)
        Me.securityControl.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.securityControl.Name = "securityControl"
        Me.securityControl.Size = New System.Drawing.Size(1009, 593)
        Me.securityControl.TabIndex = 0
        '
        'tpTimeScaleData
        '
        Me.tpTimeScaleData.Controls.Add(Me.ts)
        Me.tpTimeScaleData.Location = New System.Drawing.Point(4, 25)
        Me.tpTimeScaleData.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpTimeScaleData.Name = "tpTimeScaleData"
        Me.tpTimeScaleData.Padding = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.tpTimeScaleData.Size = New System.Drawing.Size(1017, 601)
        Me.tpTimeScaleData.TabIndex = 3
        Me.tpTimeScaleData.Text = "Повременные данные"
        Me.tpTimeScaleData.UseVisualStyleBackColor = True
        '
        'ts
        '
        Me.ts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ts.Location = New System.Drawing.Point(4, 4)
        Me.ts.Margin = New System.Windows.Forms.Padding(5, 5, 5, 5)
        Me.ts.Name = "ts"
        Me.ts.Size = New System.Drawing.Size(1009, 593)
        Me.ts.TabIndex = 0
        '
        'tpFillData
        '
        Me.tpFillData.Controls.Add(Me.FillDataControl1)
        Me.tpFillData.Location = New System.Drawing.Point(4, 25)
        Me.tpFillData.Margin = New System.Windows.Forms.Padding(2)
        Me.tpFillData.Name = "tpFillData"
        Me.tpFillData.Padding = New System.Windows.Forms.Padding(2)
        Me.tpFillData.Size = New System.Drawing.Size(1017, 601)
        Me.tpFillData.TabIndex = 4
        Me.tpFillData.Text = "Ввод данных"
        Me.tpFillData.UseVisualStyleBackColor = True
        '
        'FillDataControl1
        '
        Me.FillDataControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FillDataControl1.Location = New System.Drawing.Point(2, 2)
        Me.FillDataControl1.Margin = New System.Windows.Forms.Padding(2)
        Me.FillDataControl1.Name = "FillDataControl1"
        Me.FillDataControl1.Size = New System.Drawing.Size(1013, 597)
        Me.FillDataControl1.TabIndex = 0
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AutoSize = False
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCancel, Me.tsbSaveData, Me.tsbSave, Me.tslCaption})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1025, 62)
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
        Me.tsbCancel.Size = New System.Drawing.Size(82, 59)
        Me.tsbCancel.Text = "Отмена"
        '
        'tsbSave
        '
        Me.tsbSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(109, 59)
        Me.tsbSave.Text = "Сохранить"
        '
        'tslCaption
        '
        Me.tslCaption.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.tslCaption.Name = "tslCaption"
        Me.tslCaption.Size = New System.Drawing.Size(108, 59)
        Me.tslCaption.Text = "tslCaption"
        '
        'tsbSaveData
        '
        Me.tsbSaveData.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSaveData.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbSaveData.Image = CType(resources.GetObject("tsbSaveData.Image"), System.Drawing.Image)
        Me.tsbSaveData.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSaveData.Name = "tsbSaveData"
        Me.tsbSaveData.Size = New System.Drawing.Size(179, 59)
        Me.tsbSaveData.Text = "Сохранить данные"
        '
        'SchemeEditorControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.tc)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "SchemeEditorControl"
        Me.Size = New System.Drawing.Size(1025, 692)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.tcFields.ResumeLayout(False)
        Me.tpFields.ResumeLayout(False)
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
        Me.tpFillData.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents tbSchemeName As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents cbTableList As ComboBox
    Friend WithEvents tc As TabControl
    Friend WithEvents tbMainSettings As TabPage
    Friend WithEvents tpSQLSettings As TabPage
    Friend WithEvents TableLayoutPanel4 As TableLayoutPanel
    Friend WithEvents rtbScript As RichTextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TableLayoutPanel5 As TableLayoutPanel
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel6 As TableLayoutPanel
    Friend WithEvents rbView As RadioButton
    Friend WithEvents rbTrigger As RadioButton
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents TableLayoutPanel7 As TableLayoutPanel
    Friend WithEvents bGenerateScript As Button
    Friend WithEvents bCheckScript As Button
    Friend WithEvents sfcScheme As SchemeFieldControl
    Friend WithEvents tpSecurity As TabPage
    Friend WithEvents securityControl As SchemeSecurity
    Friend WithEvents tcFields As TabControl
    Friend WithEvents tpFields As TabPage
    Friend WithEvents tpFieldsTimeScale As TabPage
    Friend WithEvents tpTimeScaleData As TabPage
    Friend WithEvents sfcTS As SchemeFieldControl
    Friend WithEvents ts As TimeScale
    Friend WithEvents cbTimeScale As CheckBox
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbCancel As ToolStripButton
    Friend WithEvents tsbSave As ToolStripButton
    Friend WithEvents tslCaption As ToolStripLabel
    Friend WithEvents tpFillData As TabPage
    Friend WithEvents FillDataControl1 As FillDataControl
    Friend WithEvents tsbSaveData As ToolStripButton
End Class
