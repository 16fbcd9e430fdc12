<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FisrtStartWizard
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FisrtStartWizard))
        Dim Office2007Renderer3 As WinFrame.WinGrid.Rendering.Office2007Renderer = New WinFrame.WinGrid.Rendering.Office2007Renderer
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.MainGrid = New WinFrame.WinGrid.WinGrid
        Me.Image = New WinFrame.WinGrid.Specialized.GridImageColumn
        Me.Description = New WinFrame.WinGrid.GridColumn
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Button1_Close = New System.Windows.Forms.Button
        Me.CheckBox1_DoNotShow = New System.Windows.Forms.CheckBox
        Me.Button_OK = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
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
        Me.SplitContainer1.Panel1.Controls.Add(Me.MainGrid)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel1)
        '
        'MainGrid
        '
        Me.MainGrid.ColumnClickBehavior = WinFrame.WinGrid.ColumnClickBehavior.DoNothing
        Me.MainGrid.Columns.AddRange(New WinFrame.WinGrid.GridColumn() {Me.Image, Me.Description})
        resources.ApplyResources(Me.MainGrid, "MainGrid")
        Me.MainGrid.GridLines = WinFrame.WinGrid.GridLinesDisplayType.Both
        Me.MainGrid.Name = "MainGrid"
        Me.MainGrid.Renderer = Office2007Renderer3
        Me.MainGrid.ShowColumnHeaders = False
        '
        'Image
        '
        Me.Image.AllowEditing = False
        resources.ApplyResources(Me.Image, "Image")
        Me.Image.Width = 220
        '
        'Description
        '
        Me.Description.AllowEditing = False
        Me.Description.AllowWrap = True
        Me.Description.AutoSize = WinFrame.WinGrid.ColumnAutoSizeMode.Fill
        Me.Description.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        resources.ApplyResources(Me.Description, "Description")
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Button1_Close, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBox1_DoNotShow, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button_OK, 1, 1)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Button1_Close
        '
        resources.ApplyResources(Me.Button1_Close, "Button1_Close")
        Me.Button1_Close.Name = "Button1_Close"
        Me.Button1_Close.UseVisualStyleBackColor = True
        '
        'CheckBox1_DoNotShow
        '
        resources.ApplyResources(Me.CheckBox1_DoNotShow, "CheckBox1_DoNotShow")
        Me.TableLayoutPanel1.SetColumnSpan(Me.CheckBox1_DoNotShow, 2)
        Me.CheckBox1_DoNotShow.Name = "CheckBox1_DoNotShow"
        Me.ToolTip1.SetToolTip(Me.CheckBox1_DoNotShow, resources.GetString("CheckBox1_DoNotShow.ToolTip"))
        Me.CheckBox1_DoNotShow.UseVisualStyleBackColor = True
        '
        'Button_OK
        '
        resources.ApplyResources(Me.Button_OK, "Button_OK")
        Me.Button_OK.Name = "Button_OK"
        Me.Button_OK.UseVisualStyleBackColor = True
        '
        'FisrtStartWizard
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainer1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FisrtStartWizard"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents MainGrid As WinFrame.WinGrid.WinGrid
    Private WithEvents Image As WinFrame.WinGrid.Specialized.GridImageColumn
    Friend WithEvents Description As WinFrame.WinGrid.GridColumn
    Friend WithEvents Button1_Close As System.Windows.Forms.Button
    Friend WithEvents CheckBox1_DoNotShow As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Button_OK As System.Windows.Forms.Button
End Class
