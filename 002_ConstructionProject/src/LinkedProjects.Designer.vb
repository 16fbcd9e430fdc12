<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LinkedProjects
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LinkedProjects))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsb_AddProject = New System.Windows.Forms.ToolStripButton()
        Me.tsb_StopTracking = New System.Windows.Forms.ToolStripButton()
        Me.tsb_Cancel = New System.Windows.Forms.ToolStripButton()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.projectsGridView = New System.Windows.Forms.DataGridView()
        Me.projectsDataView = New System.Data.DataView()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.enableSynch = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Project = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToolStrip1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.projectsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.projectsDataView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsb_AddProject, Me.tsb_StopTracking, Me.tsb_Cancel, Me.ToolStripSeparator1})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsb_AddProject
        '
        Me.tsb_AddProject.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.tsb_AddProject.Name = "tsb_AddProject"
        resources.ApplyResources(Me.tsb_AddProject, "tsb_AddProject")
        '
        'tsb_StopTracking
        '
        Me.tsb_StopTracking.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsb_StopTracking, "tsb_StopTracking")
        Me.tsb_StopTracking.Name = "tsb_StopTracking"
        '
        'tsb_Cancel
        '
        Me.tsb_Cancel.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsb_Cancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.tsb_Cancel, "tsb_Cancel")
        Me.tsb_Cancel.Name = "tsb_Cancel"
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.projectsGridView, 0, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'projectsGridView
        '
        Me.projectsGridView.AllowUserToAddRows = False
        Me.projectsGridView.AllowUserToDeleteRows = False
        Me.projectsGridView.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.projectsGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.projectsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.projectsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.enableSynch, Me.Project})
        Me.projectsGridView.DataSource = Me.projectsDataView
        resources.ApplyResources(Me.projectsGridView, "projectsGridView")
        Me.projectsGridView.Name = "projectsGridView"
        Me.projectsGridView.RowHeadersVisible = False
        Me.projectsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'enableSynch
        '
        Me.enableSynch.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.ColumnHeader
        Me.enableSynch.DataPropertyName = "EnableSynch"
        resources.ApplyResources(Me.enableSynch, "enableSynch")
        Me.enableSynch.Name = "enableSynch"
        '
        'Project
        '
        Me.Project.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Project.DataPropertyName = "Name"
        resources.ApplyResources(Me.Project, "Project")
        Me.Project.Name = "Project"
        Me.Project.ReadOnly = True
        '
        'LinkedProjects
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LinkedProjects"
        Me.ShowInTaskbar = False
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.projectsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.projectsDataView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents tsb_StopTracking As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsb_Cancel As System.Windows.Forms.ToolStripButton
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents projectsGridView As DataGridView
    Friend WithEvents projectsDataView As DataView
    Friend WithEvents tsb_AddProject As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents enableSynch As DataGridViewCheckBoxColumn
    Friend WithEvents Project As DataGridViewTextBoxColumn
End Class
