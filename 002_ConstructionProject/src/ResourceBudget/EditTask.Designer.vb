Namespace ResourceBudget
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditTask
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
        Dim Label8 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label16 As System.Windows.Forms.Label
        Dim TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
        Dim Panel2 As System.Windows.Forms.Panel
        Dim Panel3 As System.Windows.Forms.Panel
        Dim teamVolumeLabel As System.Windows.Forms.Label
        Dim Label26 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Panel5 As System.Windows.Forms.Panel
        Dim ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
        Dim ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(EditTask))
        Me.ReadOnlyNormWarning = New System.Windows.Forms.Label()
        Me.applyBtn = New System.Windows.Forms.Button()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.crTreeView = New System.Windows.Forms.TreeView()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.panel_Norm = New System.Windows.Forms.GroupBox()
        Me.normResKindBox = New System.Windows.Forms.TextBox()
        Me.normActualWorkBox = New ixlemex.NumberBox()
        Me.normActualModeBox = New System.Windows.Forms.CheckBox()
        Me.normActualWorkLabel = New System.Windows.Forms.Label()
        Me.normCodeBox = New System.Windows.Forms.TextBox()
        Me.normCorrectionBox = New ixlemex.NumberBox()
        Me.normFixedExpenseBox = New ixlemex.NumberBox()
        Me.normUtilizationBox = New ixlemex.NumberBox()
        Me.normProductivityBox = New ixlemex.NumberBox()
        Me.normQuantityBox = New ixlemex.NumberBox()
        Me.normRateBox = New ixlemex.NumberBox()
        Me.panel_Assignment = New System.Windows.Forms.GroupBox()
        Me.assnWorkLabel = New System.Windows.Forms.Label()
        Me.assnWorkBox = New ixlemex.NumberBox()
        Me.panel_Team = New System.Windows.Forms.GroupBox()
        Me.teamFixBox = New System.Windows.Forms.CheckBox()
        Me.teamWorkBox = New ixlemex.NumberBox()
        Me.teamProductivityBox = New ixlemex.NumberBox()
        Me.panel_TeamMember = New System.Windows.Forms.GroupBox()
        Me.teamUtilizationBox = New ixlemex.NumberBox()
        Me.teamQuantityBox = New ixlemex.NumberBox()
        Me.panel_Calculation = New System.Windows.Forms.GroupBox()
        Me.formulaBox = New System.Windows.Forms.TextBox()
        Me.panel_Cost = New System.Windows.Forms.GroupBox()
        Me.actualCostBox = New ixlemex.NumberBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.periodActualCostBox = New ixlemex.NumberBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.periodCostBox = New ixlemex.NumberBox()
        Me.costBox = New ixlemex.NumberBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.panel_Work = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.actualWorkBox = New ixlemex.NumberBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.periodActualWorkBox = New ixlemex.NumberBox()
        Me.periodWorkBox = New ixlemex.NumberBox()
        Me.workBox = New ixlemex.NumberBox()
        Me.creLocalNorm = New System.Windows.Forms.Button()
        Me.taskName = New System.Windows.Forms.TextBox()
        Me.calcModeBox = New System.Windows.Forms.ComboBox()
        Me.prevTaskBtn = New System.Windows.Forms.Button()
        Me.nextTaskBtn = New System.Windows.Forms.Button()
        Me.buttonStrip = New System.Windows.Forms.ToolStrip()
        Me.addItemBtn = New System.Windows.Forms.ToolStripButton()
        Me.addWorkBtn = New System.Windows.Forms.ToolStripButton()
        Me.addVolumeBtn = New System.Windows.Forms.ToolStripButton()
        Me.addTeamBtn = New System.Windows.Forms.ToolStripButton()
        Me.deleteBtn = New System.Windows.Forms.ToolStripButton()
        Label8 = New System.Windows.Forms.Label()
        Label2 = New System.Windows.Forms.Label()
        Label3 = New System.Windows.Forms.Label()
        Label10 = New System.Windows.Forms.Label()
        Label5 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Label14 = New System.Windows.Forms.Label()
        Label15 = New System.Windows.Forms.Label()
        Label16 = New System.Windows.Forms.Label()
        TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Panel2 = New System.Windows.Forms.Panel()
        Panel3 = New System.Windows.Forms.Panel()
        teamVolumeLabel = New System.Windows.Forms.Label()
        Label26 = New System.Windows.Forms.Label()
        Label4 = New System.Windows.Forms.Label()
        Label7 = New System.Windows.Forms.Label()
        Panel5 = New System.Windows.Forms.Panel()
        ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        TableLayoutPanel1.SuspendLayout()
        Panel2.SuspendLayout()
        Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.panel_Norm.SuspendLayout()
        Me.panel_Assignment.SuspendLayout()
        Me.panel_Team.SuspendLayout()
        Me.panel_TeamMember.SuspendLayout()
        Panel5.SuspendLayout()
        Me.panel_Calculation.SuspendLayout()
        Me.panel_Cost.SuspendLayout()
        Me.panel_Work.SuspendLayout()
        Me.buttonStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label8
        '
        Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(12, 53)
        Label8.Name = "Label1"
        Label8.Size = New System.Drawing.Size(46, 13)
        Label8.TabIndex = 1
        Label8.Text = "Задача:"
        '
        'Label2
        '
        Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(624, 53)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(88, 13)
        Label2.TabIndex = 5
        Label2.Text = "Режим расчета:"
        '
        'Label3
        '
        Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(12, 86)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(112, 13)
        Label3.TabIndex = 7
        Label3.Text = "Составные ресурсы:"
        '
        'Label10
        '
        Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(58, 48)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(70, 13)
        Label10.TabIndex = 4
        Label10.Text = "Вид ресурса"
        '
        'Label5
        '
        Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(44, 22)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(84, 13)
        Label5.TabIndex = 13
        Label5.Text = "Код норматива"
        '
        'Label6
        '
        Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label6.AutoSize = True
        Label6.Location = New System.Drawing.Point(51, 124)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(77, 13)
        Label6.TabIndex = 14
        Label6.Text = "Фикс. расход"
        '
        'Label12
        '
        Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(13, 150)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(115, 13)
        Label12.TabIndex = 15
        Label12.Text = "Производительность"
        '
        'Label13
        '
        Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(62, 202)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(66, 13)
        Label13.TabIndex = 16
        Label13.Text = "Количество"
        '
        'Label14
        '
        Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(64, 228)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(64, 13)
        Label14.TabIndex = 17
        Label14.Text = "% загрузки"
        '
        'Label15
        '
        Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(12, 176)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(116, 13)
        Label15.TabIndex = 18
        Label15.Text = "Норма на ед. объема"
        '
        'Label16
        '
        Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(71, 254)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(57, 13)
        Label16.TabIndex = 19
        Label16.Text = "Поправка"
        '
        'TableLayoutPanel1
        '
        TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        TableLayoutPanel1.ColumnCount = 3
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 335.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 242.0!))
        TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 291.0!))
        TableLayoutPanel1.Controls.Add(Me.ReadOnlyNormWarning, 0, 1)
        TableLayoutPanel1.Controls.Add(Panel2, 2, 1)
        TableLayoutPanel1.Controls.Add(Panel3, 0, 0)
        TableLayoutPanel1.Controls.Add(Me.Panel4, 1, 0)
        TableLayoutPanel1.Controls.Add(Panel5, 2, 0)
        TableLayoutPanel1.Controls.Add(Me.creLocalNorm, 1, 1)
        TableLayoutPanel1.Location = New System.Drawing.Point(12, 102)
        TableLayoutPanel1.Name = "TableLayoutPanel1"
        TableLayoutPanel1.RowCount = 2
        TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 333.0!))
        TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        TableLayoutPanel1.Size = New System.Drawing.Size(843, 374)
        TableLayoutPanel1.TabIndex = 0
        '
        'ReadOnlyNormWarning
        '
        Me.ReadOnlyNormWarning.ForeColor = System.Drawing.Color.Red
        Me.ReadOnlyNormWarning.Location = New System.Drawing.Point(3, 333)
        Me.ReadOnlyNormWarning.Name = "ReadOnlyNormWarning"
        Me.ReadOnlyNormWarning.Size = New System.Drawing.Size(326, 41)
        Me.ReadOnlyNormWarning.TabIndex = 20
        Me.ReadOnlyNormWarning.Text = "lorem ipsum..."
        Me.ReadOnlyNormWarning.Visible = False
        '
        'Panel2
        '
        Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Panel2.Controls.Add(Me.applyBtn)
        Panel2.Controls.Add(Me.OK_Button)
        Panel2.Controls.Add(Me.Cancel_Button)
        Panel2.Location = New System.Drawing.Point(580, 336)
        Panel2.Name = "Panel2"
        Panel2.Size = New System.Drawing.Size(260, 35)
        Panel2.TabIndex = 3
        '
        'applyBtn
        '
        Me.applyBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.applyBtn.Location = New System.Drawing.Point(109, 9)
        Me.applyBtn.Name = "applyBtn"
        Me.applyBtn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.applyBtn.Size = New System.Drawing.Size(75, 23)
        Me.applyBtn.TabIndex = 2
        Me.applyBtn.Text = "Apply"
        Me.applyBtn.UseVisualStyleBackColor = True
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OK_Button.Location = New System.Drawing.Point(36, 9)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(190, 9)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Panel3
        '
        Panel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Panel3.Controls.Add(Me.crTreeView)
        Panel3.Location = New System.Drawing.Point(3, 3)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(329, 327)
        Panel3.TabIndex = 4
        '
        'crTreeView
        '
        Me.crTreeView.FullRowSelect = True
        Me.crTreeView.HideSelection = False
        Me.crTreeView.Location = New System.Drawing.Point(3, 3)
        Me.crTreeView.Name = "crTreeView"
        Me.crTreeView.Size = New System.Drawing.Size(323, 313)
        Me.crTreeView.TabIndex = 6
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.Controls.Add(Me.panel_Norm)
        Me.Panel4.Controls.Add(Me.panel_Assignment)
        Me.Panel4.Controls.Add(Me.panel_Team)
        Me.Panel4.Controls.Add(Me.panel_TeamMember)
        Me.Panel4.Location = New System.Drawing.Point(338, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(236, 327)
        Me.Panel4.TabIndex = 10
        '
        'panel_Norm
        '
        Me.panel_Norm.Controls.Add(Label16)
        Me.panel_Norm.Controls.Add(Label10)
        Me.panel_Norm.Controls.Add(Label15)
        Me.panel_Norm.Controls.Add(Me.normResKindBox)
        Me.panel_Norm.Controls.Add(Label14)
        Me.panel_Norm.Controls.Add(Me.normActualWorkBox)
        Me.panel_Norm.Controls.Add(Label13)
        Me.panel_Norm.Controls.Add(Me.normActualModeBox)
        Me.panel_Norm.Controls.Add(Label12)
        Me.panel_Norm.Controls.Add(Label5)
        Me.panel_Norm.Controls.Add(Label6)
        Me.panel_Norm.Controls.Add(Me.normActualWorkLabel)
        Me.panel_Norm.Controls.Add(Me.normCodeBox)
        Me.panel_Norm.Controls.Add(Me.normCorrectionBox)
        Me.panel_Norm.Controls.Add(Me.normFixedExpenseBox)
        Me.panel_Norm.Controls.Add(Me.normUtilizationBox)
        Me.panel_Norm.Controls.Add(Me.normProductivityBox)
        Me.panel_Norm.Controls.Add(Me.normQuantityBox)
        Me.panel_Norm.Controls.Add(Me.normRateBox)
        Me.panel_Norm.Location = New System.Drawing.Point(3, 3)
        Me.panel_Norm.Name = "panel_Norm"
        Me.panel_Norm.Size = New System.Drawing.Size(230, 313)
        Me.panel_Norm.TabIndex = 8
        Me.panel_Norm.TabStop = False
        Me.panel_Norm.Text = "Локальный норматив"
        Me.panel_Norm.Visible = False
        '
        'normResKindBox
        '
        Me.normResKindBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normResKindBox.Location = New System.Drawing.Point(134, 46)
        Me.normResKindBox.Name = "normResKindBox"
        Me.normResKindBox.ReadOnly = True
        Me.normResKindBox.Size = New System.Drawing.Size(90, 20)
        Me.normResKindBox.TabIndex = 1
        '
        'normActualWorkBox
        '
        Me.normActualWorkBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normActualWorkBox.Location = New System.Drawing.Point(134, 95)
        Me.normActualWorkBox.Name = "normActualWorkBox"
        Me.normActualWorkBox.Size = New System.Drawing.Size(75, 20)
        Me.normActualWorkBox.TabIndex = 2
        '
        'normActualModeBox
        '
        Me.normActualModeBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normActualModeBox.AutoSize = True
        Me.normActualModeBox.Location = New System.Drawing.Point(134, 72)
        Me.normActualModeBox.Name = "normActualModeBox"
        Me.normActualModeBox.Size = New System.Drawing.Size(84, 17)
        Me.normActualModeBox.TabIndex = 3
        Me.normActualModeBox.Text = "Учет факта"
        Me.normActualModeBox.UseVisualStyleBackColor = True
        '
        'normActualWorkLabel
        '
        Me.normActualWorkLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normActualWorkLabel.Location = New System.Drawing.Point(17, 98)
        Me.normActualWorkLabel.Name = "normActualWorkLabel"
        Me.normActualWorkLabel.Size = New System.Drawing.Size(111, 13)
        Me.normActualWorkLabel.TabIndex = 5
        Me.normActualWorkLabel.Text = "Факт. трудозатраты"
        Me.normActualWorkLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'normCodeBox
        '
        Me.normCodeBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normCodeBox.Location = New System.Drawing.Point(134, 19)
        Me.normCodeBox.Name = "normCodeBox"
        Me.normCodeBox.Size = New System.Drawing.Size(90, 20)
        Me.normCodeBox.TabIndex = 6
        '
        'normCorrectionBox
        '
        Me.normCorrectionBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normCorrectionBox.Location = New System.Drawing.Point(134, 251)
        Me.normCorrectionBox.Name = "normCorrectionBox"
        Me.normCorrectionBox.Size = New System.Drawing.Size(75, 20)
        Me.normCorrectionBox.TabIndex = 12
        '
        'normFixedExpenseBox
        '
        Me.normFixedExpenseBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normFixedExpenseBox.Location = New System.Drawing.Point(134, 121)
        Me.normFixedExpenseBox.Name = "normFixedExpenseBox"
        Me.normFixedExpenseBox.Size = New System.Drawing.Size(75, 20)
        Me.normFixedExpenseBox.TabIndex = 7
        '
        'normUtilizationBox
        '
        Me.normUtilizationBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normUtilizationBox.Location = New System.Drawing.Point(134, 225)
        Me.normUtilizationBox.Name = "normUtilizationBox"
        Me.normUtilizationBox.Size = New System.Drawing.Size(75, 20)
        Me.normUtilizationBox.TabIndex = 11
        '
        'normProductivityBox
        '
        Me.normProductivityBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normProductivityBox.Location = New System.Drawing.Point(134, 147)
        Me.normProductivityBox.Name = "normProductivityBox"
        Me.normProductivityBox.Size = New System.Drawing.Size(75, 20)
        Me.normProductivityBox.TabIndex = 8
        '
        'normQuantityBox
        '
        Me.normQuantityBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normQuantityBox.Location = New System.Drawing.Point(134, 199)
        Me.normQuantityBox.Name = "normQuantityBox"
        Me.normQuantityBox.Size = New System.Drawing.Size(75, 20)
        Me.normQuantityBox.TabIndex = 10
        '
        'normRateBox
        '
        Me.normRateBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.normRateBox.Location = New System.Drawing.Point(134, 173)
        Me.normRateBox.Name = "normRateBox"
        Me.normRateBox.Size = New System.Drawing.Size(75, 20)
        Me.normRateBox.TabIndex = 9
        '
        'panel_Assignment
        '
        Me.panel_Assignment.Controls.Add(Me.assnWorkLabel)
        Me.panel_Assignment.Controls.Add(Me.assnWorkBox)
        Me.panel_Assignment.Location = New System.Drawing.Point(3, 3)
        Me.panel_Assignment.Name = "panel_Assignment"
        Me.panel_Assignment.Size = New System.Drawing.Size(230, 313)
        Me.panel_Assignment.TabIndex = 8
        Me.panel_Assignment.TabStop = False
        Me.panel_Assignment.Text = "Назначение"
        Me.panel_Assignment.Visible = False
        '
        'assnWorkLabel
        '
        Me.assnWorkLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.assnWorkLabel.Location = New System.Drawing.Point(49, 22)
        Me.assnWorkLabel.Name = "assnWorkLabel"
        Me.assnWorkLabel.Size = New System.Drawing.Size(79, 13)
        Me.assnWorkLabel.TabIndex = 12
        Me.assnWorkLabel.Text = "Трудозатраты"
        Me.assnWorkLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'assnWorkBox
        '
        Me.assnWorkBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.assnWorkBox.Location = New System.Drawing.Point(134, 19)
        Me.assnWorkBox.Name = "assnWorkBox"
        Me.assnWorkBox.Size = New System.Drawing.Size(90, 20)
        Me.assnWorkBox.TabIndex = 11
        '
        'panel_Team
        '
        Me.panel_Team.Controls.Add(Me.teamFixBox)
        Me.panel_Team.Controls.Add(teamVolumeLabel)
        Me.panel_Team.Controls.Add(Me.teamWorkBox)
        Me.panel_Team.Controls.Add(Label26)
        Me.panel_Team.Controls.Add(Me.teamProductivityBox)
        Me.panel_Team.Location = New System.Drawing.Point(3, 3)
        Me.panel_Team.Name = "panel_Team"
        Me.panel_Team.Size = New System.Drawing.Size(230, 313)
        Me.panel_Team.TabIndex = 9
        Me.panel_Team.TabStop = False
        Me.panel_Team.Text = "Команда"
        Me.panel_Team.Visible = False
        '
        'teamFixBox
        '
        Me.teamFixBox.AutoSize = True
        Me.teamFixBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.teamFixBox.Location = New System.Drawing.Point(42, 71)
        Me.teamFixBox.Name = "teamFixBox"
        Me.teamFixBox.Size = New System.Drawing.Size(106, 17)
        Me.teamFixBox.TabIndex = 15
        Me.teamFixBox.Text = "Зафиксировать"
        Me.teamFixBox.UseVisualStyleBackColor = True
        '
        'teamVolumeLabel
        '
        teamVolumeLabel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        teamVolumeLabel.AutoSize = True
        teamVolumeLabel.Location = New System.Drawing.Point(86, 48)
        teamVolumeLabel.Name = "teamVolumeLabel"
        teamVolumeLabel.Size = New System.Drawing.Size(42, 13)
        teamVolumeLabel.TabIndex = 14
        teamVolumeLabel.Text = "Объем"
        teamVolumeLabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'teamWorkBox
        '
        Me.teamWorkBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.teamWorkBox.Location = New System.Drawing.Point(134, 45)
        Me.teamWorkBox.Name = "teamWorkBox"
        Me.teamWorkBox.ReadOnly = True
        Me.teamWorkBox.Size = New System.Drawing.Size(90, 20)
        Me.teamWorkBox.TabIndex = 13
        '
        'Label26
        '
        Label26.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label26.AutoSize = True
        Label26.Location = New System.Drawing.Point(13, 22)
        Label26.Name = "Label26"
        Label26.Size = New System.Drawing.Size(115, 13)
        Label26.TabIndex = 12
        Label26.Text = "Производительность"
        '
        'teamProductivityBox
        '
        Me.teamProductivityBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.teamProductivityBox.Location = New System.Drawing.Point(134, 19)
        Me.teamProductivityBox.Name = "teamProductivityBox"
        Me.teamProductivityBox.ReadOnly = True
        Me.teamProductivityBox.Size = New System.Drawing.Size(90, 20)
        Me.teamProductivityBox.TabIndex = 11
        '
        'panel_TeamMember
        '
        Me.panel_TeamMember.Controls.Add(Label4)
        Me.panel_TeamMember.Controls.Add(Me.teamUtilizationBox)
        Me.panel_TeamMember.Controls.Add(Label7)
        Me.panel_TeamMember.Controls.Add(Me.teamQuantityBox)
        Me.panel_TeamMember.Location = New System.Drawing.Point(3, 3)
        Me.panel_TeamMember.Name = "panel_TeamMember"
        Me.panel_TeamMember.Size = New System.Drawing.Size(230, 313)
        Me.panel_TeamMember.TabIndex = 11
        Me.panel_TeamMember.TabStop = False
        Me.panel_TeamMember.Text = "Участник команды"
        Me.panel_TeamMember.Visible = False
        '
        'Label4
        '
        Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(64, 48)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(64, 13)
        Label4.TabIndex = 14
        Label4.Text = "% загрузки"
        '
        'teamUtilizationBox
        '
        Me.teamUtilizationBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.teamUtilizationBox.Location = New System.Drawing.Point(134, 45)
        Me.teamUtilizationBox.Name = "teamUtilizationBox"
        Me.teamUtilizationBox.ReadOnly = True
        Me.teamUtilizationBox.Size = New System.Drawing.Size(90, 20)
        Me.teamUtilizationBox.TabIndex = 13
        '
        'Label7
        '
        Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(62, 22)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(66, 13)
        Label7.TabIndex = 12
        Label7.Text = "Количество"
        '
        'teamQuantityBox
        '
        Me.teamQuantityBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.teamQuantityBox.Location = New System.Drawing.Point(134, 19)
        Me.teamQuantityBox.Name = "teamQuantityBox"
        Me.teamQuantityBox.ReadOnly = True
        Me.teamQuantityBox.Size = New System.Drawing.Size(90, 20)
        Me.teamQuantityBox.TabIndex = 11
        '
        'Panel5
        '
        Panel5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Panel5.Controls.Add(Me.panel_Calculation)
        Panel5.Controls.Add(Me.panel_Cost)
        Panel5.Controls.Add(Me.panel_Work)
        Panel5.Location = New System.Drawing.Point(580, 3)
        Panel5.Name = "Panel5"
        Panel5.Size = New System.Drawing.Size(260, 327)
        Panel5.TabIndex = 11
        '
        'panel_Calculation
        '
        Me.panel_Calculation.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_Calculation.Controls.Add(Me.formulaBox)
        Me.panel_Calculation.Location = New System.Drawing.Point(8, 200)
        Me.panel_Calculation.Name = "panel_Calculation"
        Me.panel_Calculation.Size = New System.Drawing.Size(245, 124)
        Me.panel_Calculation.TabIndex = 13
        Me.panel_Calculation.TabStop = False
        Me.panel_Calculation.Text = "Ход вычислений"
        '
        'formulaBox
        '
        Me.formulaBox.Location = New System.Drawing.Point(6, 19)
        Me.formulaBox.Multiline = True
        Me.formulaBox.Name = "formulaBox"
        Me.formulaBox.ReadOnly = True
        Me.formulaBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.formulaBox.Size = New System.Drawing.Size(233, 99)
        Me.formulaBox.TabIndex = 14
        '
        'panel_Cost
        '
        Me.panel_Cost.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_Cost.Controls.Add(Me.actualCostBox)
        Me.panel_Cost.Controls.Add(Me.Label22)
        Me.panel_Cost.Controls.Add(Me.Label23)
        Me.panel_Cost.Controls.Add(Me.periodActualCostBox)
        Me.panel_Cost.Controls.Add(Me.Label24)
        Me.panel_Cost.Controls.Add(Me.periodCostBox)
        Me.panel_Cost.Controls.Add(Me.costBox)
        Me.panel_Cost.Controls.Add(Me.Label21)
        Me.panel_Cost.Location = New System.Drawing.Point(8, 101)
        Me.panel_Cost.Name = "panel_Cost"
        Me.panel_Cost.Size = New System.Drawing.Size(245, 92)
        Me.panel_Cost.TabIndex = 12
        Me.panel_Cost.TabStop = False
        Me.panel_Cost.Text = "Затраты"
        Me.panel_Cost.Visible = False
        '
        'actualCostBox
        '
        Me.actualCostBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualCostBox.Location = New System.Drawing.Point(157, 34)
        Me.actualCostBox.Name = "actualCostBox"
        Me.actualCostBox.ReadOnly = True
        Me.actualCostBox.Size = New System.Drawing.Size(75, 20)
        Me.actualCostBox.TabIndex = 5
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(154, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(76, 13)
        Me.Label22.TabIndex = 1
        Me.Label22.Text = "Фактические"
        '
        'Label23
        '
        Me.Label23.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(33, 37)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(37, 13)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Всего"
        '
        'periodActualCostBox
        '
        Me.periodActualCostBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.periodActualCostBox.Location = New System.Drawing.Point(157, 60)
        Me.periodActualCostBox.Name = "periodActualCostBox"
        Me.periodActualCostBox.ReadOnly = True
        Me.periodActualCostBox.Size = New System.Drawing.Size(75, 20)
        Me.periodActualCostBox.TabIndex = 7
        '
        'Label24
        '
        Me.Label24.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(11, 63)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(59, 13)
        Me.Label24.TabIndex = 3
        Me.Label24.Text = "За период"
        '
        'periodCostBox
        '
        Me.periodCostBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.periodCostBox.Location = New System.Drawing.Point(76, 60)
        Me.periodCostBox.Name = "periodCostBox"
        Me.periodCostBox.ReadOnly = True
        Me.periodCostBox.Size = New System.Drawing.Size(75, 20)
        Me.periodCostBox.TabIndex = 6
        '
        'costBox
        '
        Me.costBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.costBox.Location = New System.Drawing.Point(76, 34)
        Me.costBox.Name = "costBox"
        Me.costBox.ReadOnly = True
        Me.costBox.Size = New System.Drawing.Size(75, 20)
        Me.costBox.TabIndex = 4
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(73, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(59, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Плановые"
        '
        'panel_Work
        '
        Me.panel_Work.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.panel_Work.Controls.Add(Me.Label17)
        Me.panel_Work.Controls.Add(Me.Label18)
        Me.panel_Work.Controls.Add(Me.Label20)
        Me.panel_Work.Controls.Add(Me.actualWorkBox)
        Me.panel_Work.Controls.Add(Me.Label19)
        Me.panel_Work.Controls.Add(Me.periodActualWorkBox)
        Me.panel_Work.Controls.Add(Me.periodWorkBox)
        Me.panel_Work.Controls.Add(Me.workBox)
        Me.panel_Work.Location = New System.Drawing.Point(8, 3)
        Me.panel_Work.Name = "panel_Work"
        Me.panel_Work.Size = New System.Drawing.Size(245, 92)
        Me.panel_Work.TabIndex = 11
        Me.panel_Work.TabStop = False
        Me.panel_Work.Text = "Трудозатраты"
        Me.panel_Work.Visible = False
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(73, 16)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "План."
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(154, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "Факт."
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(11, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 13)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "За период"
        '
        'actualWorkBox
        '
        Me.actualWorkBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.actualWorkBox.Location = New System.Drawing.Point(157, 34)
        Me.actualWorkBox.Name = "actualWorkBox"
        Me.actualWorkBox.ReadOnly = True
        Me.actualWorkBox.Size = New System.Drawing.Size(75, 20)
        Me.actualWorkBox.TabIndex = 5
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(33, 37)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(37, 13)
        Me.Label19.TabIndex = 2
        Me.Label19.Text = "Всего"
        '
        'periodActualWorkBox
        '
        Me.periodActualWorkBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.periodActualWorkBox.Location = New System.Drawing.Point(157, 60)
        Me.periodActualWorkBox.Name = "periodActualWorkBox"
        Me.periodActualWorkBox.ReadOnly = True
        Me.periodActualWorkBox.Size = New System.Drawing.Size(75, 20)
        Me.periodActualWorkBox.TabIndex = 7
        '
        'periodWorkBox
        '
        Me.periodWorkBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.periodWorkBox.Location = New System.Drawing.Point(76, 60)
        Me.periodWorkBox.Name = "periodWorkBox"
        Me.periodWorkBox.ReadOnly = True
        Me.periodWorkBox.Size = New System.Drawing.Size(75, 20)
        Me.periodWorkBox.TabIndex = 6
        '
        'workBox
        '
        Me.workBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.workBox.Location = New System.Drawing.Point(76, 34)
        Me.workBox.Name = "workBox"
        Me.workBox.ReadOnly = True
        Me.workBox.Size = New System.Drawing.Size(75, 20)
        Me.workBox.TabIndex = 4
        '
        'creLocalNorm
        '
        Me.creLocalNorm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.creLocalNorm.Location = New System.Drawing.Point(341, 345)
        Me.creLocalNorm.Margin = New System.Windows.Forms.Padding(3, 3, 3, 6)
        Me.creLocalNorm.Name = "creLocalNorm"
        Me.creLocalNorm.Size = New System.Drawing.Size(233, 23)
        Me.creLocalNorm.TabIndex = 21
        Me.creLocalNorm.Text = "Создать локальный норматив"
        Me.creLocalNorm.UseVisualStyleBackColor = True
        Me.creLocalNorm.Visible = False
        '
        'ToolStripSeparator1
        '
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripLabel1
        '
        ToolStripLabel1.Name = "ToolStripLabel1"
        ToolStripLabel1.Size = New System.Drawing.Size(65, 36)
        ToolStripLabel1.Text = "Назначить:"
        '
        'taskName
        '
        Me.taskName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.taskName.Location = New System.Drawing.Point(67, 50)
        Me.taskName.Name = "taskName"
        Me.taskName.ReadOnly = True
        Me.taskName.Size = New System.Drawing.Size(431, 20)
        Me.taskName.TabIndex = 2
        '
        'calcModeBox
        '
        Me.calcModeBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.calcModeBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.calcModeBox.FormattingEnabled = True
        Me.calcModeBox.Location = New System.Drawing.Point(718, 50)
        Me.calcModeBox.Name = "calcModeBox"
        Me.calcModeBox.Size = New System.Drawing.Size(140, 21)
        Me.calcModeBox.TabIndex = 4
        '
        'prevTaskBtn
        '
        Me.prevTaskBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.prevTaskBtn.Location = New System.Drawing.Point(504, 48)
        Me.prevTaskBtn.Name = "prevTaskBtn"
        Me.prevTaskBtn.Size = New System.Drawing.Size(38, 23)
        Me.prevTaskBtn.TabIndex = 8
        Me.prevTaskBtn.Text = "<<"
        Me.prevTaskBtn.UseVisualStyleBackColor = True
        '
        'nextTaskBtn
        '
        Me.nextTaskBtn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.nextTaskBtn.Location = New System.Drawing.Point(548, 48)
        Me.nextTaskBtn.Name = "nextTaskBtn"
        Me.nextTaskBtn.Size = New System.Drawing.Size(38, 23)
        Me.nextTaskBtn.TabIndex = 9
        Me.nextTaskBtn.Text = ">>"
        Me.nextTaskBtn.UseVisualStyleBackColor = True
        '
        'buttonStrip
        '
        Me.buttonStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.buttonStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {ToolStripLabel1, Me.addItemBtn, Me.addWorkBtn, Me.addVolumeBtn, Me.addTeamBtn, ToolStripSeparator1, Me.deleteBtn})
        Me.buttonStrip.Location = New System.Drawing.Point(0, 0)
        Me.buttonStrip.Name = "buttonStrip"
        Me.buttonStrip.Size = New System.Drawing.Size(870, 39)
        Me.buttonStrip.TabIndex = 10
        Me.buttonStrip.Text = "ToolStrip1"
        '
        'addItemBtn
        '
        Me.addItemBtn.Image = CType(resources.GetObject("addItemBtn.Image"), System.Drawing.Image)
        Me.addItemBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.addItemBtn.Name = "addItemBtn"
        Me.addItemBtn.Size = New System.Drawing.Size(83, 36)
        Me.addItemBtn.Text = "Статью"
        '
        'addWorkBtn
        '
        Me.addWorkBtn.Image = CType(resources.GetObject("addWorkBtn.Image"), System.Drawing.Image)
        Me.addWorkBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.addWorkBtn.Name = "addWorkBtn"
        Me.addWorkBtn.Size = New System.Drawing.Size(129, 36)
        Me.addWorkBtn.Text = "Трудовой ресурс"
        '
        'addVolumeBtn
        '
        Me.addVolumeBtn.Image = CType(resources.GetObject("addVolumeBtn.Image"), System.Drawing.Image)
        Me.addVolumeBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.addVolumeBtn.Name = "addVolumeBtn"
        Me.addVolumeBtn.Size = New System.Drawing.Size(100, 36)
        Me.addVolumeBtn.Text = "Физ. объем"
        '
        'addTeamBtn
        '
        Me.addTeamBtn.Name = "addTeamBtn"
        Me.addTeamBtn.Visible = False
        '
        'deleteBtn
        '
        Me.deleteBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.deleteBtn.Enabled = False
        Me.deleteBtn.Image = CType(resources.GetObject("deleteBtn.Image"), System.Drawing.Image)
        Me.deleteBtn.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.deleteBtn.Name = "deleteBtn"
        Me.deleteBtn.Size = New System.Drawing.Size(55, 36)
        Me.deleteBtn.Text = "Удалить"
        '
        'EditTask
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(870, 492)
        Me.Controls.Add(Me.buttonStrip)
        Me.Controls.Add(Me.nextTaskBtn)
        Me.Controls.Add(Me.prevTaskBtn)
        Me.Controls.Add(Label3)
        Me.Controls.Add(Label2)
        Me.Controls.Add(Me.calcModeBox)
        Me.Controls.Add(Me.taskName)
        Me.Controls.Add(Label8)
        Me.Controls.Add(TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditTask"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Редактирование задачи"
        TableLayoutPanel1.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.panel_Norm.ResumeLayout(False)
        Me.panel_Norm.PerformLayout()
        Me.panel_Assignment.ResumeLayout(False)
        Me.panel_Assignment.PerformLayout()
        Me.panel_Team.ResumeLayout(False)
        Me.panel_Team.PerformLayout()
        Me.panel_TeamMember.ResumeLayout(False)
        Me.panel_TeamMember.PerformLayout()
        Panel5.ResumeLayout(False)
        Me.panel_Calculation.ResumeLayout(False)
        Me.panel_Calculation.PerformLayout()
        Me.panel_Cost.ResumeLayout(False)
        Me.panel_Cost.PerformLayout()
        Me.panel_Work.ResumeLayout(False)
        Me.panel_Work.PerformLayout()
        Me.buttonStrip.ResumeLayout(False)
        Me.buttonStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Private WithEvents taskName As TextBox
    Private WithEvents calcModeBox As ComboBox
    Friend WithEvents crTreeView As TreeView
    Private WithEvents assnWorkBox As ixlemex.NumberBox
    Private WithEvents normCodeBox As TextBox
    Private WithEvents normCorrectionBox As ixlemex.NumberBox
    Private WithEvents normUtilizationBox As ixlemex.NumberBox
    Private WithEvents normQuantityBox As ixlemex.NumberBox
    Private WithEvents normRateBox As ixlemex.NumberBox
    Private WithEvents normProductivityBox As ixlemex.NumberBox
    Private WithEvents normFixedExpenseBox As ixlemex.NumberBox
    Private WithEvents normResKindBox As TextBox
    Private WithEvents normActualModeBox As CheckBox
    Private WithEvents normActualWorkBox As ixlemex.NumberBox
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Private WithEvents panel_Norm As GroupBox
    Private WithEvents panel_Assignment As GroupBox
    Private WithEvents actualWorkBox As ixlemex.NumberBox
    Private WithEvents workBox As ixlemex.NumberBox
    Private WithEvents periodWorkBox As ixlemex.NumberBox
    Private WithEvents periodActualWorkBox As ixlemex.NumberBox
    Private WithEvents panel_Work As GroupBox
    Private WithEvents panel_Cost As GroupBox
    Private WithEvents costBox As ixlemex.NumberBox
    Private WithEvents actualCostBox As ixlemex.NumberBox
    Private WithEvents periodCostBox As ixlemex.NumberBox
    Private WithEvents periodActualCostBox As ixlemex.NumberBox
    Private WithEvents formulaBox As TextBox
    Private WithEvents panel_Team As GroupBox
    Private WithEvents teamWorkBox As ixlemex.NumberBox
    Private WithEvents teamProductivityBox As ixlemex.NumberBox
    Friend WithEvents ReadOnlyNormWarning As System.Windows.Forms.Label
    Friend WithEvents prevTaskBtn As System.Windows.Forms.Button
    Friend WithEvents nextTaskBtn As System.Windows.Forms.Button
    Friend WithEvents applyBtn As System.Windows.Forms.Button
    Private WithEvents buttonStrip As System.Windows.Forms.ToolStrip
    Private WithEvents addItemBtn As System.Windows.Forms.ToolStripButton
    Private WithEvents addWorkBtn As System.Windows.Forms.ToolStripButton
    Private WithEvents addVolumeBtn As System.Windows.Forms.ToolStripButton
    Private WithEvents addTeamBtn As System.Windows.Forms.ToolStripButton
    Private WithEvents deleteBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents normActualWorkLabel As System.Windows.Forms.Label
    Private WithEvents assnWorkLabel As Label
    Private WithEvents panel_TeamMember As GroupBox
    Private WithEvents teamUtilizationBox As ixlemex.NumberBox
    Private WithEvents teamQuantityBox As ixlemex.NumberBox
    Private WithEvents teamFixBox As CheckBox
    Private WithEvents panel_Calculation As GroupBox
    Friend WithEvents creLocalNorm As Button
End Class
End Namespace
