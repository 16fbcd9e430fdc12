<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class UserManagement
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserManagement))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.dgvUserList = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbUseDefaultUser = New System.Windows.Forms.RadioButton()
        Me.rbUseSelectedUser = New System.Windows.Forms.RadioButton()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bSave = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbRemoveUser = New System.Windows.Forms.ToolStripButton()
        Me.tsbEditUser = New System.Windows.Forms.ToolStripButton()
        Me.tsbAddUser = New System.Windows.Forms.ToolStripButton()
        Me.bsUserList = New System.Windows.Forms.BindingSource(Me.components)
        Me.Login = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CompanyID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsDefault = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.IsSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Password = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SIDLifeTime = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsBatman = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvUserList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.bsUserList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvUserList, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.bSave, 2, 4)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label1, 4)
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'dgvUserList
        '
        Me.dgvUserList.AccessibleDescription = Nothing
        Me.dgvUserList.AccessibleName = Nothing
        Me.dgvUserList.AllowUserToAddRows = False
        Me.dgvUserList.AllowUserToOrderColumns = True
        Me.dgvUserList.AllowUserToResizeColumns = False
        Me.dgvUserList.AllowUserToResizeRows = False
        resources.ApplyResources(Me.dgvUserList, "dgvUserList")
        Me.dgvUserList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvUserList.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvUserList.BackgroundImage = Nothing
        Me.dgvUserList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvUserList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Login, Me.CompanyID, Me.IsDefault, Me.IsSelected, Me.Password, Me.SID, Me.SIDLifeTime, Me.IsBatman})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvUserList, 4)
        Me.dgvUserList.Font = Nothing
        Me.dgvUserList.Name = "dgvUserList"
        Me.dgvUserList.RowHeadersVisible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AccessibleDescription = Nothing
        Me.TableLayoutPanel2.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.BackgroundImage = Nothing
        Me.TableLayoutPanel2.Controls.Add(Me.rbUseDefaultUser, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.rbUseSelectedUser, 0, 1)
        Me.TableLayoutPanel2.Font = Nothing
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'rbUseDefaultUser
        '
        Me.rbUseDefaultUser.AccessibleDescription = Nothing
        Me.rbUseDefaultUser.AccessibleName = Nothing
        resources.ApplyResources(Me.rbUseDefaultUser, "rbUseDefaultUser")
        Me.rbUseDefaultUser.BackgroundImage = Nothing
        Me.rbUseDefaultUser.Font = Nothing
        Me.rbUseDefaultUser.Name = "rbUseDefaultUser"
        Me.rbUseDefaultUser.UseVisualStyleBackColor = True
        '
        'rbUseSelectedUser
        '
        Me.rbUseSelectedUser.AccessibleDescription = Nothing
        Me.rbUseSelectedUser.AccessibleName = Nothing
        resources.ApplyResources(Me.rbUseSelectedUser, "rbUseSelectedUser")
        Me.rbUseSelectedUser.BackgroundImage = Nothing
        Me.rbUseSelectedUser.Font = Nothing
        Me.rbUseSelectedUser.Name = "rbUseSelectedUser"
        Me.rbUseSelectedUser.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.AccessibleDescription = Nothing
        Me.bCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.bCancel, "bCancel")
        Me.bCancel.BackgroundImage = Nothing
        Me.bCancel.Font = Nothing
        Me.bCancel.Name = "bCancel"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bSave
        '
        Me.bSave.AccessibleDescription = Nothing
        Me.bSave.AccessibleName = Nothing
        resources.ApplyResources(Me.bSave, "bSave")
        Me.bSave.BackgroundImage = Nothing
        Me.bSave.Font = Nothing
        Me.bSave.Name = "bSave"
        Me.bSave.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.AccessibleDescription = Nothing
        Me.ToolStrip1.AccessibleName = Nothing
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.BackgroundImage = Nothing
        Me.ToolStrip1.Font = Nothing
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbRemoveUser, Me.tsbEditUser, Me.tsbAddUser})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbRemoveUser
        '
        Me.tsbRemoveUser.AccessibleDescription = Nothing
        Me.tsbRemoveUser.AccessibleName = Nothing
        Me.tsbRemoveUser.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.tsbRemoveUser, "tsbRemoveUser")
        Me.tsbRemoveUser.BackgroundImage = Nothing
        Me.tsbRemoveUser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbRemoveUser.Name = "tsbRemoveUser"
        '
        'tsbEditUser
        '
        Me.tsbEditUser.AccessibleDescription = Nothing
        Me.tsbEditUser.AccessibleName = Nothing
        Me.tsbEditUser.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.tsbEditUser, "tsbEditUser")
        Me.tsbEditUser.BackgroundImage = Nothing
        Me.tsbEditUser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbEditUser.Name = "tsbEditUser"
        '
        'tsbAddUser
        '
        Me.tsbAddUser.AccessibleDescription = Nothing
        Me.tsbAddUser.AccessibleName = Nothing
        Me.tsbAddUser.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        resources.ApplyResources(Me.tsbAddUser, "tsbAddUser")
        Me.tsbAddUser.BackgroundImage = Nothing
        Me.tsbAddUser.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsbAddUser.Name = "tsbAddUser"
        '
        'Login
        '
        Me.Login.DataPropertyName = "Login"
        resources.ApplyResources(Me.Login, "Login")
        Me.Login.Name = "Login"
        Me.Login.ReadOnly = True
        '
        'CompanyID
        '
        Me.CompanyID.DataPropertyName = "CompanyID"
        resources.ApplyResources(Me.CompanyID, "CompanyID")
        Me.CompanyID.Name = "CompanyID"
        '
        'IsDefault
        '
        Me.IsDefault.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.IsDefault.DataPropertyName = "IsDefault"
        resources.ApplyResources(Me.IsDefault, "IsDefault")
        Me.IsDefault.Name = "IsDefault"
        '
        'IsSelected
        '
        Me.IsSelected.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.IsSelected.DataPropertyName = "IsSelected"
        resources.ApplyResources(Me.IsSelected, "IsSelected")
        Me.IsSelected.Name = "IsSelected"
        '
        'Password
        '
        Me.Password.DataPropertyName = "Password"
        resources.ApplyResources(Me.Password, "Password")
        Me.Password.Name = "Password"
        '
        'SID
        '
        Me.SID.DataPropertyName = "SID"
        resources.ApplyResources(Me.SID, "SID")
        Me.SID.Name = "SID"
        '
        'SIDLifeTime
        '
        Me.SIDLifeTime.DataPropertyName = "SIDLifeTime"
        resources.ApplyResources(Me.SIDLifeTime, "SIDLifeTime")
        Me.SIDLifeTime.Name = "SIDLifeTime"
        '
        'IsBatman
        '
        Me.IsBatman.DataPropertyName = "IsBatman"
        resources.ApplyResources(Me.IsBatman, "IsBatman")
        Me.IsBatman.Name = "IsBatman"
        '
        'UserManagement
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "UserManagement"
        Me.ShowIcon = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvUserList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.bsUserList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents Label1 As Label
    Friend WithEvents dgvUserList As DataGridView
    Friend WithEvents tsbRemoveUser As ToolStripButton
    Friend WithEvents tsbAddUser As ToolStripButton
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents rbUseDefaultUser As RadioButton
    Friend WithEvents rbUseSelectedUser As RadioButton
    Friend WithEvents bCancel As Button
    Friend WithEvents bSave As Button
    Friend WithEvents bsUserList As BindingSource
    Friend WithEvents tsbEditUser As ToolStripButton
    Friend WithEvents Login As DataGridViewTextBoxColumn
    Friend WithEvents CompanyID As DataGridViewTextBoxColumn
    Friend WithEvents IsDefault As DataGridViewCheckBoxColumn
    Friend WithEvents IsSelected As DataGridViewCheckBoxColumn
    Friend WithEvents Password As DataGridViewTextBoxColumn
    Friend WithEvents SID As DataGridViewTextBoxColumn
    Friend WithEvents SIDLifeTime As DataGridViewTextBoxColumn
    Friend WithEvents IsBatman As DataGridViewCheckBoxColumn
End Class
