<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class P6DBConnect
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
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

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(P6DBConnect))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.bt_Cancel = New System.Windows.Forms.Button()
        Me.bt_OK = New System.Windows.Forms.Button()
        Me.tb_Pwd = New System.Windows.Forms.TextBox()
        Me.tb_User = New System.Windows.Forms.TextBox()
        Me.tb_db = New System.Windows.Forms.TextBox()
        Me.lb_pwd = New System.Windows.Forms.Label()
        Me.lb_user = New System.Windows.Forms.Label()
        Me.tb_sql = New System.Windows.Forms.TextBox()
        Me.lb_srv = New System.Windows.Forms.Label()
        Me.lb_db = New System.Windows.Forms.Label()
        Me.cb_sqltype = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.lb_Search = New System.Windows.Forms.Label()
        Me.tb_search = New System.Windows.Forms.TextBox()
        Me.dgw_projects = New System.Windows.Forms.DataGridView()
        Me.bt_Select = New System.Windows.Forms.Button()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.dgw_projects, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.TableLayoutPanel1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel2)
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.bt_Cancel, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_OK, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_Pwd, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_User, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_db, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_pwd, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_user, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.tb_sql, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_srv, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_db, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.cb_sqltype, 1, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'bt_Cancel
        '
        resources.ApplyResources(Me.bt_Cancel, "bt_Cancel")
        Me.bt_Cancel.Name = "bt_Cancel"
        Me.TableLayoutPanel1.SetRowSpan(Me.bt_Cancel, 3)
        Me.bt_Cancel.UseVisualStyleBackColor = True
        '
        'bt_OK
        '
        resources.ApplyResources(Me.bt_OK, "bt_OK")
        Me.bt_OK.Name = "bt_OK"
        '
        'tb_Pwd
        '
        resources.ApplyResources(Me.tb_Pwd, "tb_Pwd")
        Me.tb_Pwd.Name = "tb_Pwd"
        '
        'tb_User
        '
        resources.ApplyResources(Me.tb_User, "tb_User")
        Me.tb_User.Name = "tb_User"
        '
        'tb_db
        '
        resources.ApplyResources(Me.tb_db, "tb_db")
        Me.tb_db.Name = "tb_db"
        '
        'lb_pwd
        '
        resources.ApplyResources(Me.lb_pwd, "lb_pwd")
        Me.lb_pwd.Name = "lb_pwd"
        '
        'lb_user
        '
        resources.ApplyResources(Me.lb_user, "lb_user")
        Me.lb_user.Name = "lb_user"
        '
        'tb_sql
        '
        resources.ApplyResources(Me.tb_sql, "tb_sql")
        Me.tb_sql.Name = "tb_sql"
        '
        'lb_srv
        '
        resources.ApplyResources(Me.lb_srv, "lb_srv")
        Me.lb_srv.Name = "lb_srv"
        '
        'lb_db
        '
        resources.ApplyResources(Me.lb_db, "lb_db")
        Me.lb_db.Name = "lb_db"
        '
        'cb_sqltype
        '
        Me.cb_sqltype.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_sqltype.FormattingEnabled = True
        Me.cb_sqltype.Items.AddRange(New Object() {resources.GetString("cb_sqltype.Items"), resources.GetString("cb_sqltype.Items1")})
        resources.ApplyResources(Me.cb_sqltype, "cb_sqltype")
        Me.cb_sqltype.Name = "cb_sqltype"
        '
        'TableLayoutPanel2
        '
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.Controls.Add(Me.lb_Search, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.tb_search, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.dgw_projects, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.bt_Select, 4, 2)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'lb_Search
        '
        resources.ApplyResources(Me.lb_Search, "lb_Search")
        Me.lb_Search.Name = "lb_Search"
        '
        'tb_search
        '
        resources.ApplyResources(Me.tb_search, "tb_search")
        Me.tb_search.Name = "tb_search"
        '
        'dgw_projects
        '
        Me.dgw_projects.AllowUserToAddRows = False
        Me.dgw_projects.AllowUserToDeleteRows = False
        Me.dgw_projects.AllowUserToResizeRows = False
        Me.dgw_projects.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TableLayoutPanel2.SetColumnSpan(Me.dgw_projects, 2)
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.GradientActiveCaption
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dgw_projects.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.dgw_projects, "dgw_projects")
        Me.dgw_projects.GridColor = System.Drawing.SystemColors.ControlLight
        Me.dgw_projects.Name = "dgw_projects"
        Me.dgw_projects.ReadOnly = True
        Me.dgw_projects.RowHeadersVisible = False
        Me.TableLayoutPanel2.SetRowSpan(Me.dgw_projects, 2)
        Me.dgw_projects.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgw_projects.ShowEditingIcon = False
        '
        'bt_Select
        '
        resources.ApplyResources(Me.bt_Select, "bt_Select")
        Me.bt_Select.Name = "bt_Select"
        Me.bt_Select.UseVisualStyleBackColor = True
        '
        'P6DBConnect
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "P6DBConnect"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.dgw_projects, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lb_db As Label
    Friend WithEvents lb_srv As Label
    Friend WithEvents tb_sql As TextBox
    Friend WithEvents lb_user As Label
    Friend WithEvents lb_pwd As Label
    Friend WithEvents tb_db As TextBox
    Friend WithEvents tb_User As TextBox
    Friend WithEvents tb_Pwd As TextBox
    Friend WithEvents bt_OK As Button
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents bt_Cancel As Button
    Friend WithEvents cb_sqltype As ComboBox
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents lb_Search As Label
    Friend WithEvents tb_search As TextBox
    Friend WithEvents dgw_projects As DataGridView
    Friend WithEvents bt_Select As Button
End Class
