<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TemplateCreate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TemplateCreate))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cbPublic = New System.Windows.Forms.CheckBox()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bCreate = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lTypeName = New System.Windows.Forms.Label()
        Me.lCompanyName = New System.Windows.Forms.Label()
        Me.lURLIcon = New System.Windows.Forms.Label()
        Me.tbURLIcon = New System.Windows.Forms.TextBox()
        Me.tbDesc = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cbPublic, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.bCreate, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lTypeName, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lCompanyName, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lURLIcon, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.tbURLIcon, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.tbDesc, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 1)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Font = Nothing
        Me.Label1.Name = "Label1"
        '
        'tbName
        '
        Me.tbName.AccessibleDescription = Nothing
        Me.tbName.AccessibleName = Nothing
        resources.ApplyResources(Me.tbName, "tbName")
        Me.tbName.BackgroundImage = Nothing
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbName, 3)
        Me.tbName.Font = Nothing
        Me.tbName.Name = "tbName"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Font = Nothing
        Me.Label2.Name = "Label2"
        '
        'cbPublic
        '
        Me.cbPublic.AccessibleDescription = Nothing
        Me.cbPublic.AccessibleName = Nothing
        resources.ApplyResources(Me.cbPublic, "cbPublic")
        Me.cbPublic.BackgroundImage = Nothing
        Me.TableLayoutPanel1.SetColumnSpan(Me.cbPublic, 3)
        Me.cbPublic.Font = Nothing
        Me.cbPublic.Name = "cbPublic"
        Me.cbPublic.UseVisualStyleBackColor = True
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
        'bCreate
        '
        Me.bCreate.AccessibleDescription = Nothing
        Me.bCreate.AccessibleName = Nothing
        resources.ApplyResources(Me.bCreate, "bCreate")
        Me.bCreate.BackgroundImage = Nothing
        Me.bCreate.Font = Nothing
        Me.bCreate.Name = "bCreate"
        Me.bCreate.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Font = Nothing
        Me.Label3.Name = "Label3"
        '
        'lTypeName
        '
        Me.lTypeName.AccessibleDescription = Nothing
        Me.lTypeName.AccessibleName = Nothing
        resources.ApplyResources(Me.lTypeName, "lTypeName")
        Me.TableLayoutPanel1.SetColumnSpan(Me.lTypeName, 3)
        Me.lTypeName.Font = Nothing
        Me.lTypeName.Name = "lTypeName"
        '
        'lCompanyName
        '
        Me.lCompanyName.AccessibleDescription = Nothing
        Me.lCompanyName.AccessibleName = Nothing
        resources.ApplyResources(Me.lCompanyName, "lCompanyName")
        Me.TableLayoutPanel1.SetColumnSpan(Me.lCompanyName, 3)
        Me.lCompanyName.Font = Nothing
        Me.lCompanyName.Name = "lCompanyName"
        '
        'lURLIcon
        '
        Me.lURLIcon.AccessibleDescription = Nothing
        Me.lURLIcon.AccessibleName = Nothing
        resources.ApplyResources(Me.lURLIcon, "lURLIcon")
        Me.lURLIcon.Font = Nothing
        Me.lURLIcon.Name = "lURLIcon"
        '
        'tbURLIcon
        '
        Me.tbURLIcon.AccessibleDescription = Nothing
        Me.tbURLIcon.AccessibleName = Nothing
        resources.ApplyResources(Me.tbURLIcon, "tbURLIcon")
        Me.tbURLIcon.BackgroundImage = Nothing
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbURLIcon, 3)
        Me.tbURLIcon.Font = Nothing
        Me.tbURLIcon.Name = "tbURLIcon"
        '
        'tbDesc
        '
        Me.tbDesc.AccessibleDescription = Nothing
        Me.tbDesc.AccessibleName = Nothing
        resources.ApplyResources(Me.tbDesc, "tbDesc")
        Me.tbDesc.BackgroundImage = Nothing
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbDesc, 3)
        Me.tbDesc.Font = Nothing
        Me.tbDesc.Name = "tbDesc"
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = Nothing
        Me.Label4.AccessibleName = Nothing
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Font = Nothing
        Me.Label4.Name = "Label4"
        '
        'TemplateCreate
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = Nothing
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TemplateCreate"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cbPublic As System.Windows.Forms.CheckBox
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bCreate As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lTypeName As System.Windows.Forms.Label
    Friend WithEvents lCompanyName As System.Windows.Forms.Label
    Friend WithEvents lURLIcon As System.Windows.Forms.Label
    Friend WithEvents tbURLIcon As System.Windows.Forms.TextBox
    Friend WithEvents tbDesc As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
