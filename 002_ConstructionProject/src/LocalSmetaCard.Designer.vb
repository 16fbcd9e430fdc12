<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LocalSmetaCard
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.tbId = New System.Windows.Forms.TextBox()
        Me.tbNo = New System.Windows.Forms.TextBox()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.tbProjCode = New System.Windows.Forms.TextBox()
        Me.tbAlg = New System.Windows.Forms.TextBox()
        Me.btnProjectSelect = New System.Windows.Forms.Button()
        Me.btnAlgSelect = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tbCard = New System.Windows.Forms.TabPage()
        Me.cbUpdateStatus = New System.Windows.Forms.ComboBox()
        Me.bSelectSmetaSS = New System.Windows.Forms.Button()
        Me.tbSSSmeta = New System.Windows.Forms.TextBox()
        Me.lErrorText = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tbArchNum = New System.Windows.Forms.TextBox()
        Me.tbSTM = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.tpControlCondition = New System.Windows.Forms.TabPage()
        Me.tpIncorrectStorn = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tbCard.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(629, 508)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(195, 36)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(4, 4)
        Me.OK_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(89, 28)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(101, 4)
        Me.Cancel_Button.Margin = New System.Windows.Forms.Padding(4)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(89, 28)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Cancel"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Идентификатор:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Номер:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(26, 135)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Наименование:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(26, 364)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(60, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Проект:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 402)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(184, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Алгоритм трансформации:"
        '
        'tbId
        '
        Me.tbId.Location = New System.Drawing.Point(223, 26)
        Me.tbId.Name = "tbId"
        Me.tbId.ReadOnly = True
        Me.tbId.Size = New System.Drawing.Size(567, 22)
        Me.tbId.TabIndex = 6
        '
        'tbNo
        '
        Me.tbNo.Location = New System.Drawing.Point(223, 60)
        Me.tbNo.Name = "tbNo"
        Me.tbNo.ReadOnly = True
        Me.tbNo.Size = New System.Drawing.Size(567, 22)
        Me.tbNo.TabIndex = 7
        '
        'tbName
        '
        Me.tbName.Location = New System.Drawing.Point(223, 132)
        Me.tbName.Name = "tbName"
        Me.tbName.ReadOnly = True
        Me.tbName.Size = New System.Drawing.Size(567, 22)
        Me.tbName.TabIndex = 8
        '
        'tbProjCode
        '
        Me.tbProjCode.Location = New System.Drawing.Point(223, 361)
        Me.tbProjCode.Name = "tbProjCode"
        Me.tbProjCode.ReadOnly = True
        Me.tbProjCode.Size = New System.Drawing.Size(538, 22)
        Me.tbProjCode.TabIndex = 9
        '
        'tbAlg
        '
        Me.tbAlg.Location = New System.Drawing.Point(223, 399)
        Me.tbAlg.Name = "tbAlg"
        Me.tbAlg.ReadOnly = True
        Me.tbAlg.Size = New System.Drawing.Size(538, 22)
        Me.tbAlg.TabIndex = 10
        '
        'btnProjectSelect
        '
        Me.btnProjectSelect.Location = New System.Drawing.Point(758, 361)
        Me.btnProjectSelect.Name = "btnProjectSelect"
        Me.btnProjectSelect.Size = New System.Drawing.Size(32, 23)
        Me.btnProjectSelect.TabIndex = 11
        Me.btnProjectSelect.Text = "..."
        Me.btnProjectSelect.UseVisualStyleBackColor = True
        '
        'btnAlgSelect
        '
        Me.btnAlgSelect.Location = New System.Drawing.Point(758, 399)
        Me.btnAlgSelect.Name = "btnAlgSelect"
        Me.btnAlgSelect.Size = New System.Drawing.Size(32, 23)
        Me.btnAlgSelect.TabIndex = 12
        Me.btnAlgSelect.Text = "..."
        Me.btnAlgSelect.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tbCard)
        Me.TabControl1.Controls.Add(Me.tpControlCondition)
        Me.TabControl1.Controls.Add(Me.tpIncorrectStorn)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(822, 492)
        Me.TabControl1.TabIndex = 13
        '
        'tbCard
        '
        Me.tbCard.Controls.Add(Me.cbUpdateStatus)
        Me.tbCard.Controls.Add(Me.bSelectSmetaSS)
        Me.tbCard.Controls.Add(Me.tbSSSmeta)
        Me.tbCard.Controls.Add(Me.lErrorText)
        Me.tbCard.Controls.Add(Me.Label9)
        Me.tbCard.Controls.Add(Me.Label8)
        Me.tbCard.Controls.Add(Me.Label7)
        Me.tbCard.Controls.Add(Me.tbArchNum)
        Me.tbCard.Controls.Add(Me.tbSTM)
        Me.tbCard.Controls.Add(Me.Label6)
        Me.tbCard.Controls.Add(Me.Label1)
        Me.tbCard.Controls.Add(Me.btnAlgSelect)
        Me.tbCard.Controls.Add(Me.Label2)
        Me.tbCard.Controls.Add(Me.btnProjectSelect)
        Me.tbCard.Controls.Add(Me.Label3)
        Me.tbCard.Controls.Add(Me.tbAlg)
        Me.tbCard.Controls.Add(Me.Label4)
        Me.tbCard.Controls.Add(Me.tbProjCode)
        Me.tbCard.Controls.Add(Me.Label5)
        Me.tbCard.Controls.Add(Me.tbName)
        Me.tbCard.Controls.Add(Me.tbId)
        Me.tbCard.Controls.Add(Me.tbNo)
        Me.tbCard.Location = New System.Drawing.Point(4, 25)
        Me.tbCard.Name = "tbCard"
        Me.tbCard.Padding = New System.Windows.Forms.Padding(3)
        Me.tbCard.Size = New System.Drawing.Size(814, 463)
        Me.tbCard.TabIndex = 0
        Me.tbCard.Text = "Привязка"
        Me.tbCard.UseVisualStyleBackColor = True
        '
        'cbUpdateStatus
        '
        Me.cbUpdateStatus.FormattingEnabled = True
        Me.cbUpdateStatus.Location = New System.Drawing.Point(223, 298)
        Me.cbUpdateStatus.Name = "cbUpdateStatus"
        Me.cbUpdateStatus.Size = New System.Drawing.Size(567, 24)
        Me.cbUpdateStatus.TabIndex = 23
        '
        'bSelectSmetaSS
        '
        Me.bSelectSmetaSS.Location = New System.Drawing.Point(758, 262)
        Me.bSelectSmetaSS.Name = "bSelectSmetaSS"
        Me.bSelectSmetaSS.Size = New System.Drawing.Size(32, 23)
        Me.bSelectSmetaSS.TabIndex = 22
        Me.bSelectSmetaSS.Text = "..."
        Me.bSelectSmetaSS.UseVisualStyleBackColor = True
        '
        'tbSSSmeta
        '
        Me.tbSSSmeta.Location = New System.Drawing.Point(223, 262)
        Me.tbSSSmeta.Name = "tbSSSmeta"
        Me.tbSSSmeta.ReadOnly = True
        Me.tbSSSmeta.Size = New System.Drawing.Size(538, 22)
        Me.tbSSSmeta.TabIndex = 20
        '
        'lErrorText
        '
        Me.lErrorText.AutoSize = True
        Me.lErrorText.Location = New System.Drawing.Point(26, 210)
        Me.lErrorText.Name = "lErrorText"
        Me.lErrorText.Size = New System.Drawing.Size(98, 17)
        Me.lErrorText.TabIndex = 19
        Me.lErrorText.Text = "текст ошибки"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(26, 301)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(140, 17)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Статус обновления:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(26, 265)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(139, 17)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Применить к смете:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(26, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(55, 17)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Номер:"
        '
        'tbArchNum
        '
        Me.tbArchNum.Location = New System.Drawing.Point(223, 96)
        Me.tbArchNum.Name = "tbArchNum"
        Me.tbArchNum.ReadOnly = True
        Me.tbArchNum.Size = New System.Drawing.Size(567, 22)
        Me.tbArchNum.TabIndex = 15
        '
        'tbSTM
        '
        Me.tbSTM.Location = New System.Drawing.Point(223, 166)
        Me.tbSTM.Name = "tbSTM"
        Me.tbSTM.ReadOnly = True
        Me.tbSTM.Size = New System.Drawing.Size(567, 22)
        Me.tbSTM.TabIndex = 14
        Me.tbSTM.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(26, 169)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 17)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "СТМ:"
        Me.Label6.Visible = False
        '
        'tpControlCondition
        '
        Me.tpControlCondition.Location = New System.Drawing.Point(4, 25)
        Me.tpControlCondition.Name = "tpControlCondition"
        Me.tpControlCondition.Padding = New System.Windows.Forms.Padding(3)
        Me.tpControlCondition.Size = New System.Drawing.Size(814, 463)
        Me.tpControlCondition.TabIndex = 1
        Me.tpControlCondition.Text = "Контрольное условие"
        Me.tpControlCondition.UseVisualStyleBackColor = True
        '
        'tpIncorrectStorn
        '
        Me.tpIncorrectStorn.Location = New System.Drawing.Point(4, 25)
        Me.tpIncorrectStorn.Name = "tpIncorrectStorn"
        Me.tpIncorrectStorn.Padding = New System.Windows.Forms.Padding(3)
        Me.tpIncorrectStorn.Size = New System.Drawing.Size(814, 463)
        Me.tpIncorrectStorn.TabIndex = 2
        Me.tpIncorrectStorn.Text = "Некорректное сторнирование"
        Me.tpIncorrectStorn.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl1, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(828, 548)
        Me.TableLayoutPanel2.TabIndex = 14
        '
        'LocalSmetaCard
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(828, 548)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LocalSmetaCard"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Карточка локальной сметы"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tbCard.ResumeLayout(False)
        Me.tbCard.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents tbId As TextBox
    Friend WithEvents tbNo As TextBox
    Friend WithEvents tbName As TextBox
    Friend WithEvents tbProjCode As TextBox
    Friend WithEvents tbAlg As TextBox
    Friend WithEvents btnProjectSelect As Button
    Friend WithEvents btnAlgSelect As Button
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents tbCard As TabPage
    Friend WithEvents tpControlCondition As TabPage
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents tpIncorrectStorn As TabPage
    Friend WithEvents Label6 As Label
    Friend WithEvents tbSTM As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents tbArchNum As TextBox
    Friend WithEvents tbSSSmeta As TextBox
    Friend WithEvents lErrorText As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents bSelectSmetaSS As Button
    Friend WithEvents cbUpdateStatus As ComboBox
End Class
