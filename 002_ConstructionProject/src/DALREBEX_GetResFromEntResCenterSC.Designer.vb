<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DALREBEX_GetResFromEntResCenterSC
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DALREBEX_GetResFromEntResCenterSC))
        Dim Office2007Renderer1 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label1_Search = New System.Windows.Forms.Label()
        Me.TextBox1_Search = New System.Windows.Forms.TextBox()
        Me.WinGrid1_EntResList = New WinFrame.WinGrid.WinGrid()
        Me.ResName = New WinFrame.WinGrid.GridColumn()
        Me.ResID = New WinFrame.WinGrid.GridColumn()
        Me.Button2_Cancel = New System.Windows.Forms.Button()
        Me.Button3_AddResToEnterprise = New System.Windows.Forms.Button()
        Me.Button1_Add = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button2_Cancel)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button3_AddResToEnterprise)
        Me.SplitContainer1.Panel2.Controls.Add(Me.Button1_Add)
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1_Search)
        Me.SplitContainer2.Panel1.Controls.Add(Me.TextBox1_Search)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.WinGrid1_EntResList)
        '
        'Label1_Search
        '
        resources.ApplyResources(Me.Label1_Search, "Label1_Search")
        Me.Label1_Search.Name = "Label1_Search"
        '
        'TextBox1_Search
        '
        resources.ApplyResources(Me.TextBox1_Search, "TextBox1_Search")
        Me.TextBox1_Search.Name = "TextBox1_Search"
        '
        'WinGrid1_EntResList
        '
        Me.WinGrid1_EntResList.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.ResName, Me.ResID})
        resources.ApplyResources(Me.WinGrid1_EntResList, "WinGrid1_EntResList")
        Me.WinGrid1_EntResList.GridLines = WinFrame.WinGrid.GridLinesDisplayType.VerticalAndHorizontal
        Me.WinGrid1_EntResList.Name = "WinGrid1_EntResList"
        Me.WinGrid1_EntResList.NullRepresentation = " "
        Me.WinGrid1_EntResList.Renderer = Office2007Renderer1
        Me.WinGrid1_EntResList.ShowTreeButtons = True
        Me.WinGrid1_EntResList.SortColumn = Me.ResName
        '
        'ResName
        '
        Me.ResName.AllowEditing = False
        Me.ResName.DataPropertyName = "ResName"
        resources.ApplyResources(Me.ResName, "ResName")
        Me.ResName.Width = 399
        '
        'ResID
        '
        Me.ResID.AllowEditing = False
        Me.ResID.DataPropertyName = "ResID"
        resources.ApplyResources(Me.ResID, "ResID")
        Me.ResID.Visible = False
        '
        'Button2_Cancel
        '
        Me.Button2_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button2_Cancel, "Button2_Cancel")
        Me.Button2_Cancel.Name = "Button2_Cancel"
        Me.Button2_Cancel.UseVisualStyleBackColor = True
        '
        'Button3_AddResToEnterprise
        '
        Me.Button3_AddResToEnterprise.AutoEllipsis = True
        resources.ApplyResources(Me.Button3_AddResToEnterprise, "Button3_AddResToEnterprise")
        Me.Button3_AddResToEnterprise.Name = "Button3_AddResToEnterprise"
        Me.ToolTip1.SetToolTip(Me.Button3_AddResToEnterprise, resources.GetString("Button3_AddResToEnterprise.ToolTip"))
        Me.Button3_AddResToEnterprise.UseVisualStyleBackColor = True
        '
        'Button1_Add
        '
        Me.Button1_Add.AutoEllipsis = True
        resources.ApplyResources(Me.Button1_Add, "Button1_Add")
        Me.Button1_Add.Name = "Button1_Add"
        Me.ToolTip1.SetToolTip(Me.Button1_Add, resources.GetString("Button1_Add.ToolTip"))
        Me.Button1_Add.UseVisualStyleBackColor = True
        '
        'DALREBEX_GetResFromEntResCenterSC
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2_Cancel
        Me.Controls.Add(Me.SplitContainer1)
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DALREBEX_GetResFromEntResCenterSC"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Label1_Search As System.Windows.Forms.Label
    Friend WithEvents TextBox1_Search As System.Windows.Forms.TextBox
    Friend WithEvents Button2_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button1_Add As System.Windows.Forms.Button
    Friend WithEvents WinGrid1_EntResList As WinFrame.WinGrid.WinGrid
    Friend WithEvents Button3_AddResToEnterprise As Button
    Friend WithEvents ResName As WinFrame.WinGrid.GridColumn
    Friend WithEvents ResID As WinFrame.WinGrid.GridColumn
    Friend WithEvents ToolTip1 As ToolTip
End Class
