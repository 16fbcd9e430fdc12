<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SetMainTask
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SetMainTask))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1_TaskList = New System.Windows.Forms.DataGridView()
        Me.Main = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TaskName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Measure = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaskID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2_Cancel = New System.Windows.Forms.Button()
        Me.Button1_Set = New System.Windows.Forms.Button()
        Me.ToolTip1_SetMain = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1_TaskList, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2_Cancel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button1_Set)
        '
        'DataGridView1_TaskList
        '
        Me.DataGridView1_TaskList.AllowUserToAddRows = False
        Me.DataGridView1_TaskList.AllowUserToDeleteRows = False
        Me.DataGridView1_TaskList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1_TaskList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Main, Me.TaskName, Me.FValue, Me.Measure, Me.TaskID})
        resources.ApplyResources(Me.DataGridView1_TaskList, "DataGridView1_TaskList")
        Me.DataGridView1_TaskList.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1_TaskList.Name = "DataGridView1_TaskList"
        '
        'Main
        '
        Me.Main.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.Main, "Main")
        Me.Main.Name = "Main"
        '
        'TaskName
        '
        Me.TaskName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        resources.ApplyResources(Me.TaskName, "TaskName")
        Me.TaskName.Name = "TaskName"
        Me.TaskName.ReadOnly = True
        '
        'FValue
        '
        Me.FValue.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        resources.ApplyResources(Me.FValue, "FValue")
        Me.FValue.Name = "FValue"
        Me.FValue.ReadOnly = True
        '
        'Measure
        '
        Me.Measure.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        resources.ApplyResources(Me.Measure, "Measure")
        Me.Measure.Name = "Measure"
        Me.Measure.ReadOnly = True
        '
        'TaskID
        '
        resources.ApplyResources(Me.TaskID, "TaskID")
        Me.TaskID.Name = "TaskID"
        '
        'Button2_Cancel
        '
        resources.ApplyResources(Me.Button2_Cancel, "Button2_Cancel")
        Me.Button2_Cancel.Name = "Button2_Cancel"
        Me.ToolTip1_SetMain.SetToolTip(Me.Button2_Cancel, resources.GetString("Button2_Cancel.ToolTip"))
        Me.Button2_Cancel.UseVisualStyleBackColor = True
        '
        'Button1_Set
        '
        resources.ApplyResources(Me.Button1_Set, "Button1_Set")
        Me.Button1_Set.Name = "Button1_Set"
        Me.ToolTip1_SetMain.SetToolTip(Me.Button1_Set, resources.GetString("Button1_Set.ToolTip"))
        Me.Button1_Set.UseVisualStyleBackColor = True
        '
        'SetMainTask
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetMainTask"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1_TaskList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents DataGridView1_TaskList As DataGridView
    Friend WithEvents Button2_Cancel As Button
    Friend WithEvents Button1_Set As Button
    Friend WithEvents Main As DataGridViewCheckBoxColumn
    Friend WithEvents TaskName As DataGridViewTextBoxColumn
    Friend WithEvents FValue As DataGridViewTextBoxColumn
    Friend WithEvents Measure As DataGridViewTextBoxColumn
    Friend WithEvents TaskID As DataGridViewTextBoxColumn
    Friend WithEvents ToolTip1_SetMain As ToolTip
End Class
