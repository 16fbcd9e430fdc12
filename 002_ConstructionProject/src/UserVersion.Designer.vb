<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserVersion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UserVersion))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.dgvVersion = New System.Windows.Forms.DataGridView
        Me.cLogin = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cCompany = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cVersion = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.tsbCurrentUsers = New System.Windows.Forms.ToolStripButton
        Me.tsbAllUsers = New System.Windows.Forms.ToolStripButton
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvVersion, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.dgvVersion, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'dgvVersion
        '
        Me.dgvVersion.AllowUserToAddRows = False
        Me.dgvVersion.AllowUserToDeleteRows = False
        Me.dgvVersion.AllowUserToResizeRows = False
        Me.dgvVersion.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvVersion.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvVersion.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvVersion.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cLogin, Me.cName, Me.cCompany, Me.cVersion})
        resources.ApplyResources(Me.dgvVersion, "dgvVersion")
        Me.dgvVersion.Name = "dgvVersion"
        Me.dgvVersion.ReadOnly = True
        Me.dgvVersion.RowHeadersVisible = False
        '
        'cLogin
        '
        Me.cLogin.DataPropertyName = "login"
        resources.ApplyResources(Me.cLogin, "cLogin")
        Me.cLogin.Name = "cLogin"
        Me.cLogin.ReadOnly = True
        '
        'cName
        '
        Me.cName.DataPropertyName = "name"
        resources.ApplyResources(Me.cName, "cName")
        Me.cName.Name = "cName"
        Me.cName.ReadOnly = True
        '
        'cCompany
        '
        Me.cCompany.DataPropertyName = "company"
        resources.ApplyResources(Me.cCompany, "cCompany")
        Me.cCompany.Name = "cCompany"
        Me.cCompany.ReadOnly = True
        '
        'cVersion
        '
        Me.cVersion.DataPropertyName = "version"
        resources.ApplyResources(Me.cVersion, "cVersion")
        Me.cVersion.Name = "cVersion"
        Me.cVersion.ReadOnly = True
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbCurrentUsers, Me.tsbAllUsers, Me.tsbRefresh})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbCurrentUsers
        '
        Me.tsbCurrentUsers.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCurrentUsers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbCurrentUsers, "tsbCurrentUsers")
        Me.tsbCurrentUsers.Name = "tsbCurrentUsers"
        '
        'tsbAllUsers
        '
        Me.tsbAllUsers.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAllUsers.Checked = True
        Me.tsbAllUsers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsbAllUsers.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbAllUsers, "tsbAllUsers")
        Me.tsbAllUsers.Name = "tsbAllUsers"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsbRefresh, "tsbRefresh")
        Me.tsbRefresh.Name = "tsbRefresh"
        '
        'UserVersion
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MinimizeBox = False
        Me.Name = "UserVersion"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.dgvVersion, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsbAllUsers As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbCurrentUsers As System.Windows.Forms.ToolStripButton
    Friend WithEvents dgvVersion As System.Windows.Forms.DataGridView
    Friend WithEvents tsbRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents cLogin As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cCompany As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cVersion As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
