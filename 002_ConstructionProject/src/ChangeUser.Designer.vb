<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChangeUser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChangeUser))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.usersGridView = New System.Windows.Forms.DataGridView()
        Me.usersView = New System.Data.DataView()
        Me.usersTable = New System.Data.DataTable()
        Me.userName = New System.Data.DataColumn()
        Me.settingsPath = New System.Data.DataColumn()
        Me.usersDataSet = New System.Data.DataSet()
        Me.UserNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SettingsPathDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.usersGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.usersView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.usersTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.usersDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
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
        resources.ApplyResources(Me.Cancel_Button, "Cancel_Button")
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Name = "Cancel_Button"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.usersGridView, 0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'usersGridView
        '
        Me.usersGridView.AutoGenerateColumns = False
        Me.usersGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.usersGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.UserNameDataGridViewTextBoxColumn, Me.SettingsPathDataGridViewTextBoxColumn})
        Me.usersGridView.DataSource = Me.usersView
        resources.ApplyResources(Me.usersGridView, "usersGridView")
        Me.usersGridView.Name = "usersGridView"
        '
        'usersView
        '
        Me.usersView.Table = Me.usersTable
        '
        'usersTable
        '
        Me.usersTable.Columns.AddRange(New System.Data.DataColumn() {Me.userName, Me.settingsPath})
        Me.usersTable.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"userName"}, True)})
        Me.usersTable.PrimaryKey = New System.Data.DataColumn() {Me.userName}
        Me.usersTable.TableName = "Users"
        '
        'userName
        '
        Me.userName.AllowDBNull = False
        Me.userName.Caption = "User name"
        Me.userName.ColumnName = "userName"
        '
        'settingsPath
        '
        Me.settingsPath.Caption = "settings path"
        Me.settingsPath.ColumnName = "settingsPath"
        '
        'usersDataSet
        '
        Me.usersDataSet.DataSetName = "NewDataSet"
        Me.usersDataSet.Tables.AddRange(New System.Data.DataTable() {Me.usersTable})
        '
        'UserNameDataGridViewTextBoxColumn
        '
        Me.UserNameDataGridViewTextBoxColumn.DataPropertyName = "userName"
        resources.ApplyResources(Me.UserNameDataGridViewTextBoxColumn, "UserNameDataGridViewTextBoxColumn")
        Me.UserNameDataGridViewTextBoxColumn.Name = "UserNameDataGridViewTextBoxColumn"
        '
        'SettingsPathDataGridViewTextBoxColumn
        '
        Me.SettingsPathDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.SettingsPathDataGridViewTextBoxColumn.DataPropertyName = "settingsPath"
        resources.ApplyResources(Me.SettingsPathDataGridViewTextBoxColumn, "SettingsPathDataGridViewTextBoxColumn")
        Me.SettingsPathDataGridViewTextBoxColumn.Name = "SettingsPathDataGridViewTextBoxColumn"
        '
        'ChangeUser
        '
        Me.AcceptButton = Me.OK_Button
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChangeUser"
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.usersGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.usersView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.usersTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.usersDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents OK_Button As Button
    Friend WithEvents Cancel_Button As Button
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents usersGridView As DataGridView
    Friend WithEvents usersView As DataView
    Friend WithEvents usersDataSet As DataSet
    Friend WithEvents usersTable As DataTable
    Friend WithEvents userName As DataColumn
    Friend WithEvents settingsPath As DataColumn
    Friend WithEvents UserNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SettingsPathDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
