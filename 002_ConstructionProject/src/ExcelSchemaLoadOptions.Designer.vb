<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExcelSchemaLoadOptions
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExcelSchemaLoadOptions))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.selectedFieldsGridView = New System.Windows.Forms.DataGridView()
        Me.selectedFieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectedFieldLocalName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FieldAlias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectedFieldToLoad = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SummaryRows = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ToTask = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.selectedFieldsView = New System.Data.DataView()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.selectedFieldsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.selectedFieldsView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'OK_Button
        '
        Me.OK_Button.AccessibleDescription = Nothing
        Me.OK_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.OK_Button, "OK_Button")
        Me.OK_Button.BackgroundImage = Nothing
        Me.OK_Button.Font = Nothing
        Me.OK_Button.Name = "OK_Button"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.AccessibleDescription = Nothing
        Me.Cancel_Button.AccessibleName = Nothing
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.BackgroundImage = Nothing
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Font = Nothing
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AccessibleDescription = Nothing
        Me.TableLayoutPanel2.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.BackgroundImage = Nothing
        Me.TableLayoutPanel2.Controls.Add(Me.selectedFieldsGridView, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Font = Nothing
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'selectedFieldsGridView
        '
        Me.selectedFieldsGridView.AccessibleDescription = Nothing
        Me.selectedFieldsGridView.AccessibleName = Nothing
        Me.selectedFieldsGridView.AllowUserToAddRows = False
        resources.ApplyResources(Me.selectedFieldsGridView, "selectedFieldsGridView")
        Me.selectedFieldsGridView.AutoGenerateColumns = False
        Me.selectedFieldsGridView.BackgroundColor = System.Drawing.SystemColors.Window
        Me.selectedFieldsGridView.BackgroundImage = Nothing
        Me.selectedFieldsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.selectedFieldsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.selectedFieldName, Me.selectedFieldLocalName, Me.FieldAlias, Me.selectedFieldToLoad, Me.SummaryRows, Me.ToTask})
        Me.selectedFieldsGridView.DataSource = Me.selectedFieldsView
        Me.selectedFieldsGridView.Font = Nothing
        Me.selectedFieldsGridView.Name = "selectedFieldsGridView"
        Me.selectedFieldsGridView.RowHeadersVisible = False
        '
        'selectedFieldName
        '
        Me.selectedFieldName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.selectedFieldName.DataPropertyName = "Name"
        resources.ApplyResources(Me.selectedFieldName, "selectedFieldName")
        Me.selectedFieldName.Name = "selectedFieldName"
        Me.selectedFieldName.ReadOnly = True
        '
        'selectedFieldLocalName
        '
        Me.selectedFieldLocalName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.selectedFieldLocalName.DataPropertyName = "LocalName"
        resources.ApplyResources(Me.selectedFieldLocalName, "selectedFieldLocalName")
        Me.selectedFieldLocalName.Name = "selectedFieldLocalName"
        Me.selectedFieldLocalName.ReadOnly = True
        '
        'FieldAlias
        '
        Me.FieldAlias.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.FieldAlias.DataPropertyName = "Alias"
        resources.ApplyResources(Me.FieldAlias, "FieldAlias")
        Me.FieldAlias.Name = "FieldAlias"
        '
        'selectedFieldToLoad
        '
        Me.selectedFieldToLoad.DataPropertyName = "Load"
        resources.ApplyResources(Me.selectedFieldToLoad, "selectedFieldToLoad")
        Me.selectedFieldToLoad.Name = "selectedFieldToLoad"
        '
        'SummaryRows
        '
        Me.SummaryRows.DataPropertyName = "SummaryRows"
        resources.ApplyResources(Me.SummaryRows, "SummaryRows")
        Me.SummaryRows.Items.AddRange(New Object() {"Пропустить", "Загружать", "На задачу"})
        Me.SummaryRows.Name = "SummaryRows"
        '
        'ToTask
        '
        Me.ToTask.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ToTask.DataPropertyName = "ToTask"
        resources.ApplyResources(Me.ToTask, "ToTask")
        Me.ToTask.Name = "ToTask"
        Me.ToTask.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ToTask.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'selectedFieldsView
        '
        Me.selectedFieldsView.AllowNew = False
        '
        'ExcelSchemaLoadOptions
        '
        Me.AcceptButton = Me.OK_Button
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ExcelSchemaLoadOptions"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.selectedFieldsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.selectedFieldsView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents selectedFieldsGridView As DataGridView
    Friend WithEvents selectedFieldsView As DataView
    Friend WithEvents selectedFieldName As DataGridViewTextBoxColumn
    Friend WithEvents selectedFieldLocalName As DataGridViewTextBoxColumn
    Friend WithEvents FieldAlias As DataGridViewTextBoxColumn
    Friend WithEvents selectedFieldToLoad As DataGridViewCheckBoxColumn
    Friend WithEvents SummaryRows As DataGridViewComboBoxColumn
    Friend WithEvents ToTask As DataGridViewTextBoxColumn
End Class
