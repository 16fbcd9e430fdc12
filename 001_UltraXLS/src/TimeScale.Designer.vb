<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TimeScale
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.gbPeriod = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbIsEntireProject = New System.Windows.Forms.RadioButton()
        Me.rbIsSelectedRange = New System.Windows.Forms.RadioButton()
        Me.rbIsOpenPeriod = New System.Windows.Forms.RadioButton()
        Me.dtpStartDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpEndDate = New System.Windows.Forms.DateTimePicker()
        Me.gbDimension = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbIsDay = New System.Windows.Forms.RadioButton()
        Me.rbIsMonth = New System.Windows.Forms.RadioButton()
        Me.rbIsWeek = New System.Windows.Forms.RadioButton()
        Me.gbFields = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.cbEndField = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbStartField = New System.Windows.Forms.ComboBox()
        Me.bUpdateFields = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.gbPeriod.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.gbDimension.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.gbFields.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 377.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 234.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.gbPeriod, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gbDimension, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.gbFields, 0, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 104.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(644, 364)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'gbPeriod
        '
        Me.gbPeriod.Controls.Add(Me.TableLayoutPanel2)
        Me.gbPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbPeriod.Location = New System.Drawing.Point(3, 3)
        Me.gbPeriod.Name = "gbPeriod"
        Me.gbPeriod.Size = New System.Drawing.Size(371, 98)
        Me.gbPeriod.TabIndex = 0
        Me.gbPeriod.TabStop = False
        Me.gbPeriod.Text = "Начало и окончание периода:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 121.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 125.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 119.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.rbIsEntireProject, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.rbIsSelectedRange, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.rbIsOpenPeriod, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.dtpStartDate, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.dtpEndDate, 2, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(365, 79)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'rbIsEntireProject
        '
        Me.rbIsEntireProject.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.rbIsEntireProject, 3)
        Me.rbIsEntireProject.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbIsEntireProject.Location = New System.Drawing.Point(3, 3)
        Me.rbIsEntireProject.Name = "rbIsEntireProject"
        Me.rbIsEntireProject.Size = New System.Drawing.Size(359, 21)
        Me.rbIsEntireProject.TabIndex = 0
        Me.rbIsEntireProject.TabStop = True
        Me.rbIsEntireProject.Text = "Вся таблица"
        Me.rbIsEntireProject.UseVisualStyleBackColor = True
        '
        'rbIsSelectedRange
        '
        Me.rbIsSelectedRange.AutoSize = True
        Me.rbIsSelectedRange.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbIsSelectedRange.Location = New System.Drawing.Point(3, 30)
        Me.rbIsSelectedRange.Name = "rbIsSelectedRange"
        Me.rbIsSelectedRange.Size = New System.Drawing.Size(115, 21)
        Me.rbIsSelectedRange.TabIndex = 1
        Me.rbIsSelectedRange.TabStop = True
        Me.rbIsSelectedRange.Text = "Задать период"
        Me.rbIsSelectedRange.UseVisualStyleBackColor = True
        '
        'rbIsOpenPeriod
        '
        Me.rbIsOpenPeriod.AutoSize = True
        Me.TableLayoutPanel2.SetColumnSpan(Me.rbIsOpenPeriod, 3)
        Me.rbIsOpenPeriod.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbIsOpenPeriod.Location = New System.Drawing.Point(3, 57)
        Me.rbIsOpenPeriod.Name = "rbIsOpenPeriod"
        Me.rbIsOpenPeriod.Size = New System.Drawing.Size(359, 21)
        Me.rbIsOpenPeriod.TabIndex = 2
        Me.rbIsOpenPeriod.TabStop = True
        Me.rbIsOpenPeriod.Text = "Открытый период"
        Me.rbIsOpenPeriod.UseVisualStyleBackColor = True
        '
        'dtpStartDate
        '
        Me.dtpStartDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpStartDate.Enabled = False
        Me.dtpStartDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpStartDate.Location = New System.Drawing.Point(124, 30)
        Me.dtpStartDate.Name = "dtpStartDate"
        Me.dtpStartDate.Size = New System.Drawing.Size(119, 20)
        Me.dtpStartDate.TabIndex = 3
        '
        'dtpEndDate
        '
        Me.dtpEndDate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtpEndDate.Enabled = False
        Me.dtpEndDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEndDate.Location = New System.Drawing.Point(249, 30)
        Me.dtpEndDate.Name = "dtpEndDate"
        Me.dtpEndDate.Size = New System.Drawing.Size(113, 20)
        Me.dtpEndDate.TabIndex = 4
        '
        'gbDimension
        '
        Me.gbDimension.Controls.Add(Me.TableLayoutPanel3)
        Me.gbDimension.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gbDimension.Location = New System.Drawing.Point(380, 3)
        Me.gbDimension.Name = "gbDimension"
        Me.gbDimension.Size = New System.Drawing.Size(228, 98)
        Me.gbDimension.TabIndex = 2
        Me.gbDimension.TabStop = False
        Me.gbDimension.Text = "Размерность периода:"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.rbIsDay, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.rbIsMonth, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.rbIsWeek, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(222, 79)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'rbIsDay
        '
        Me.rbIsDay.AutoSize = True
        Me.rbIsDay.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbIsDay.Location = New System.Drawing.Point(3, 57)
        Me.rbIsDay.Name = "rbIsDay"
        Me.rbIsDay.Size = New System.Drawing.Size(216, 21)
        Me.rbIsDay.TabIndex = 2
        Me.rbIsDay.TabStop = True
        Me.rbIsDay.Text = "День"
        Me.rbIsDay.UseVisualStyleBackColor = True
        '
        'rbIsMonth
        '
        Me.rbIsMonth.AutoSize = True
        Me.rbIsMonth.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbIsMonth.Location = New System.Drawing.Point(3, 3)
        Me.rbIsMonth.Name = "rbIsMonth"
        Me.rbIsMonth.Size = New System.Drawing.Size(216, 21)
        Me.rbIsMonth.TabIndex = 0
        Me.rbIsMonth.TabStop = True
        Me.rbIsMonth.Text = "Месяц"
        Me.rbIsMonth.UseVisualStyleBackColor = True
        '
        'rbIsWeek
        '
        Me.rbIsWeek.AutoSize = True
        Me.rbIsWeek.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rbIsWeek.Location = New System.Drawing.Point(3, 30)
        Me.rbIsWeek.Name = "rbIsWeek"
        Me.rbIsWeek.Size = New System.Drawing.Size(216, 21)
        Me.rbIsWeek.TabIndex = 1
        Me.rbIsWeek.TabStop = True
        Me.rbIsWeek.Text = "Неделя"
        Me.rbIsWeek.UseVisualStyleBackColor = True
        '
        'gbFields
        '
        Me.gbFields.Controls.Add(Me.TableLayoutPanel4)
        Me.gbFields.Dock = System.Windows.Forms.DockStyle.Top
        Me.gbFields.Location = New System.Drawing.Point(3, 107)
        Me.gbFields.Name = "gbFields"
        Me.gbFields.Size = New System.Drawing.Size(371, 102)
        Me.gbFields.TabIndex = 3
        Me.gbFields.TabStop = False
        Me.gbFields.Text = "Поля таблицы отвечающие за период:"
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 2
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 79.0!))
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.cbEndField, 1, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.cbStartField, 1, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.bUpdateFields, 1, 2)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(365, 83)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'cbEndField
        '
        Me.cbEndField.DisplayMember = "AliasField"
        Me.cbEndField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbEndField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbEndField.FormattingEnabled = True
        Me.cbEndField.Location = New System.Drawing.Point(82, 30)
        Me.cbEndField.Name = "cbEndField"
        Me.cbEndField.Size = New System.Drawing.Size(280, 21)
        Me.cbEndField.TabIndex = 3
        Me.cbEndField.ValueMember = "Id"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 27)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Окончание:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 27)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Начало:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cbStartField
        '
        Me.cbStartField.DisplayMember = "AliasField"
        Me.cbStartField.Dock = System.Windows.Forms.DockStyle.Fill
        Me.cbStartField.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbStartField.FormattingEnabled = True
        Me.cbStartField.Location = New System.Drawing.Point(82, 3)
        Me.cbStartField.Name = "cbStartField"
        Me.cbStartField.Size = New System.Drawing.Size(280, 21)
        Me.cbStartField.TabIndex = 1
        Me.cbStartField.ValueMember = "Id"
        '
        'bUpdateFields
        '
        Me.bUpdateFields.Dock = System.Windows.Forms.DockStyle.Right
        Me.bUpdateFields.Location = New System.Drawing.Point(266, 57)
        Me.bUpdateFields.Name = "bUpdateFields"
        Me.bUpdateFields.Size = New System.Drawing.Size(96, 21)
        Me.bUpdateFields.TabIndex = 4
        Me.bUpdateFields.Text = "Обновить поля"
        Me.bUpdateFields.UseVisualStyleBackColor = True
        '
        'TimeScale
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "TimeScale"
        Me.Size = New System.Drawing.Size(644, 364)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.gbPeriod.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.gbDimension.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        Me.gbFields.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents gbPeriod As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbIsEntireProject As System.Windows.Forms.RadioButton
    Friend WithEvents rbIsSelectedRange As System.Windows.Forms.RadioButton
    Friend WithEvents rbIsOpenPeriod As System.Windows.Forms.RadioButton
    Friend WithEvents dtpStartDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpEndDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents gbDimension As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbIsDay As System.Windows.Forms.RadioButton
    Friend WithEvents rbIsMonth As System.Windows.Forms.RadioButton
    Friend WithEvents rbIsWeek As System.Windows.Forms.RadioButton
    Friend WithEvents gbFields As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cbEndField As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbStartField As System.Windows.Forms.ComboBox
    Friend WithEvents bUpdateFields As System.Windows.Forms.Button

End Class
