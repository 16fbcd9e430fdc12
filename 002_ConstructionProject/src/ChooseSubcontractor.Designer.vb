<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ChooseSubcontractor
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
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChooseSubcontractor))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DataGridView1_ResList = New System.Windows.Forms.DataGridView()
        Me.Checked = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ResID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ResName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Generic = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UniqueID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox1_UseAgain = New System.Windows.Forms.CheckBox()
        Me.Button2_Cancel = New System.Windows.Forms.Button()
        Me.Button2_CreateNew = New System.Windows.Forms.Button()
        Me.Button1_Choose = New System.Windows.Forms.Button()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.DataGridView1_ResList, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1_ResList)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.CheckBox1_UseAgain)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2_Cancel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2_CreateNew)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button1_Choose)
        '
        'DataGridView1_ResList
        '
        Me.DataGridView1_ResList.AllowUserToAddRows = False
        Me.DataGridView1_ResList.AllowUserToDeleteRows = False
        Me.DataGridView1_ResList.AllowUserToResizeColumns = False
        Me.DataGridView1_ResList.AllowUserToResizeRows = False
        Me.DataGridView1_ResList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1_ResList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Checked, Me.ResID, Me.ResName, Me.Generic, Me.UniqueID})
        resources.ApplyResources(Me.DataGridView1_ResList, "DataGridView1_ResList")
        Me.DataGridView1_ResList.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DataGridView1_ResList.MultiSelect = False
        Me.DataGridView1_ResList.Name = "DataGridView1_ResList"
        Me.DataGridView1_ResList.ReadOnly = True
        Me.DataGridView1_ResList.RowHeadersVisible = False
        Me.DataGridView1_ResList.ShowEditingIcon = False
        '
        'Checked
        '
        Me.Checked.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        resources.ApplyResources(Me.Checked, "Checked")
        Me.Checked.Name = "Checked"
        Me.Checked.ReadOnly = True
        '
        'ResID
        '
        Me.ResID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        resources.ApplyResources(Me.ResID, "ResID")
        Me.ResID.Name = "ResID"
        Me.ResID.ReadOnly = True
        '
        'ResName
        '
        Me.ResName.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        resources.ApplyResources(Me.ResName, "ResName")
        Me.ResName.Name = "ResName"
        Me.ResName.ReadOnly = True
        Me.ResName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'Generic
        '
        Me.Generic.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        resources.ApplyResources(Me.Generic, "Generic")
        Me.Generic.Name = "Generic"
        Me.Generic.ReadOnly = True
        '
        'UniqueID
        '
        resources.ApplyResources(Me.UniqueID, "UniqueID")
        Me.UniqueID.Name = "UniqueID"
        Me.UniqueID.ReadOnly = True
        '
        'CheckBox1_UseAgain
        '
        resources.ApplyResources(Me.CheckBox1_UseAgain, "CheckBox1_UseAgain")
        Me.CheckBox1_UseAgain.Name = "CheckBox1_UseAgain"
        Me.CheckBox1_UseAgain.UseVisualStyleBackColor = True
        '
        'Button2_Cancel
        '
        resources.ApplyResources(Me.Button2_Cancel, "Button2_Cancel")
        Me.Button2_Cancel.Name = "Button2_Cancel"
        Me.Button2_Cancel.UseVisualStyleBackColor = True
        '
        'Button2_CreateNew
        '
        resources.ApplyResources(Me.Button2_CreateNew, "Button2_CreateNew")
        Me.Button2_CreateNew.Name = "Button2_CreateNew"
        Me.Button2_CreateNew.UseVisualStyleBackColor = True
        '
        'Button1_Choose
        '
        resources.ApplyResources(Me.Button1_Choose, "Button1_Choose")
        Me.Button1_Choose.Name = "Button1_Choose"
        Me.Button1_Choose.UseVisualStyleBackColor = True
        '
        'ChooseSubcontractor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChooseSubcontractor"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.DataGridView1_ResList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents Button2_Cancel As Button
    Friend WithEvents Button1_Choose As Button
    Friend WithEvents DataGridView1_ResList As DataGridView
    Friend WithEvents Button2_CreateNew As Button
    Friend WithEvents CheckBox1_UseAgain As CheckBox
    Friend WithEvents Checked As DataGridViewCheckBoxColumn
    Friend WithEvents ResID As DataGridViewTextBoxColumn
    Friend WithEvents ResName As DataGridViewTextBoxColumn
    Friend WithEvents Generic As DataGridViewCheckBoxColumn
    Friend WithEvents UniqueID As DataGridViewTextBoxColumn
End Class
