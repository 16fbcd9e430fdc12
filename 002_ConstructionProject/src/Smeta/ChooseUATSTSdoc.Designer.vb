Namespace Smeta
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChooseUATSTSdoc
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChooseUATSTSdoc))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1_TaskList = New System.Windows.Forms.DataGridView()
        Me.TaskID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SmetaName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DocGUID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button2_Cancel = New System.Windows.Forms.Button()
        Me.Button1_Set = New System.Windows.Forms.Button()
        Me.rb_Ssubcon = New System.Windows.Forms.RadioButton()
        Me.rb_Customer = New System.Windows.Forms.RadioButton()
        Me.ToolTip1_SetMain = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1_TaskList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1_TaskList)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        '
        'DataGridView1_TaskList
        '
        Me.DataGridView1_TaskList.AllowUserToAddRows = False
        Me.DataGridView1_TaskList.AllowUserToDeleteRows = False
        Me.DataGridView1_TaskList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1_TaskList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TaskID, Me.SmetaName, Me.TotalCost, Me.DocGUID})
        resources.ApplyResources(Me.DataGridView1_TaskList, "DataGridView1_TaskList")
        Me.DataGridView1_TaskList.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1_TaskList.MultiSelect = False
        Me.DataGridView1_TaskList.Name = "DataGridView1_TaskList"
        Me.DataGridView1_TaskList.ReadOnly = True
        Me.DataGridView1_TaskList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'TaskID
        '
        Me.TaskID.DividerWidth = 1
        resources.ApplyResources(Me.TaskID, "TaskID")
        Me.TaskID.Name = "TaskID"
        Me.TaskID.ReadOnly = True
        '
        'SmetaName
        '
        Me.SmetaName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        resources.ApplyResources(Me.SmetaName, "SmetaName")
        Me.SmetaName.Name = "SmetaName"
        Me.SmetaName.ReadOnly = True
        '
        'TotalCost
        '
        Me.TotalCost.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.TotalCost.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.TotalCost, "TotalCost")
        Me.TotalCost.Name = "TotalCost"
        Me.TotalCost.ReadOnly = True
        '
        'DocGUID
        '
        resources.ApplyResources(Me.DocGUID, "DocGUID")
        Me.DocGUID.Name = "DocGUID"
        Me.DocGUID.ReadOnly = True
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Button2_Cancel, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1_Set, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.rb_Ssubcon, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.rb_Customer, 1, 4)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Button2_Cancel
        '
        resources.ApplyResources(Me.Button2_Cancel, "Button2_Cancel")
        Me.Button2_Cancel.Name = "Button2_Cancel"
        Me.Button2_Cancel.UseVisualStyleBackColor = True
        '
        'Button1_Set
        '
        resources.ApplyResources(Me.Button1_Set, "Button1_Set")
        Me.Button1_Set.Name = "Button1_Set"
        Me.ToolTip1_SetMain.SetToolTip(Me.Button1_Set, resources.GetString("Button1_Set.ToolTip"))
        Me.Button1_Set.UseVisualStyleBackColor = True
        '
        'rb_Ssubcon
        '
        resources.ApplyResources(Me.rb_Ssubcon, "rb_Ssubcon")
        Me.rb_Ssubcon.Name = "rb_Ssubcon"
        Me.ToolTip1_SetMain.SetToolTip(Me.rb_Ssubcon, resources.GetString("rb_Ssubcon.ToolTip"))
        Me.rb_Ssubcon.UseVisualStyleBackColor = True
        '
        'rb_Customer
        '
        resources.ApplyResources(Me.rb_Customer, "rb_Customer")
        Me.rb_Customer.Name = "rb_Customer"
        Me.ToolTip1_SetMain.SetToolTip(Me.rb_Customer, resources.GetString("rb_Customer.ToolTip"))
        Me.rb_Customer.UseVisualStyleBackColor = True
        '
        'ChooseUATSTSdoc
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChooseUATSTSdoc"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1_TaskList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DataGridView1_TaskList As DataGridView
    Friend WithEvents Button2_Cancel As Button
    Friend WithEvents Button1_Set As Button
    Friend WithEvents ToolTip1_SetMain As ToolTip
    Friend WithEvents TaskID As DataGridViewTextBoxColumn
    Friend WithEvents SmetaName As DataGridViewTextBoxColumn
    Friend WithEvents TotalCost As DataGridViewTextBoxColumn
    Friend WithEvents DocGUID As DataGridViewTextBoxColumn
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents rb_Ssubcon As RadioButton
    Friend WithEvents rb_Customer As RadioButton
End Class
End Namespace
