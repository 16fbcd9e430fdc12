<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DbSettingsControl
    Inherits BaseSettingsControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DbSettingsControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbServerName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbDbName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbUser = New System.Windows.Forms.TextBox()
        Me.tbPassword = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.dgv = New System.Windows.Forms.DataGridView()
        Me.colScheme = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colMspField = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lDBVersion = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbServerName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbDbName, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.tbUser, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.tbPassword, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.GroupBox1, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lDBVersion, 1, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'tbServerName
        '
        resources.ApplyResources(Me.tbServerName, "tbServerName")
        Me.tbServerName.Name = "tbServerName"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'tbDbName
        '
        resources.ApplyResources(Me.tbDbName, "tbDbName")
        Me.tbDbName.Name = "tbDbName"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'tbUser
        '
        resources.ApplyResources(Me.tbUser, "tbUser")
        Me.tbUser.Name = "tbUser"
        '
        'tbPassword
        '
        resources.ApplyResources(Me.tbPassword, "tbPassword")
        Me.tbPassword.Name = "tbPassword"
        Me.tbPassword.UseSystemPasswordChar = True
        '
        'GroupBox1
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.GroupBox1, 2)
        Me.GroupBox1.Controls.Add(Me.dgv)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'dgv
        '
        Me.dgv.AllowUserToAddRows = False
        Me.dgv.AllowUserToDeleteRows = False
        Me.dgv.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgv.BackgroundColor = System.Drawing.SystemColors.Control
        Me.dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colScheme, Me.colTable, Me.colField, Me.colMspField})
        resources.ApplyResources(Me.dgv, "dgv")
        Me.dgv.Name = "dgv"
        '
        'colScheme
        '
        Me.colScheme.DataPropertyName = "Scheme"
        resources.ApplyResources(Me.colScheme, "colScheme")
        Me.colScheme.Name = "colScheme"
        Me.colScheme.ReadOnly = True
        Me.colScheme.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colScheme.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'colTable
        '
        Me.colTable.DataPropertyName = "Table"
        resources.ApplyResources(Me.colTable, "colTable")
        Me.colTable.Name = "colTable"
        Me.colTable.ReadOnly = True
        Me.colTable.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colTable.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'colField
        '
        Me.colField.DataPropertyName = "Field"
        resources.ApplyResources(Me.colField, "colField")
        Me.colField.Name = "colField"
        Me.colField.ReadOnly = True
        Me.colField.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colField.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'colMspField
        '
        Me.colMspField.DataPropertyName = "MspField"
        resources.ApplyResources(Me.colMspField, "colMspField")
        Me.colMspField.Name = "colMspField"
        Me.colMspField.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colMspField.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'lDBVersion
        '
        resources.ApplyResources(Me.lDBVersion, "lDBVersion")
        Me.lDBVersion.Name = "lDBVersion"
        '
        'DbSettingsControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "DbSettingsControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.dgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents tbServerName As TextBox
    Friend WithEvents tbDbName As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents tbUser As TextBox
    Friend WithEvents tbPassword As TextBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents dgv As DataGridView
    Friend WithEvents colScheme As DataGridViewTextBoxColumn
    Friend WithEvents colTable As DataGridViewTextBoxColumn
    Friend WithEvents colField As DataGridViewTextBoxColumn
    Friend WithEvents colMspField As DataGridViewTextBoxColumn
    Friend WithEvents Label5 As Label
    Friend WithEvents lDBVersion As Label
End Class
