<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoiceStartSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChoiceStartSettings))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.rbUsePMCS = New System.Windows.Forms.RadioButton()
        Me.rbUseArchive = New System.Windows.Forms.RadioButton()
        Me.bOk = New System.Windows.Forms.Button()
        Me.rbExisting = New System.Windows.Forms.RadioButton()
        Me.fbd = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.rbUsePMCS, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.rbUseArchive, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.bOk, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.rbExisting, 0, 2)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'rbUsePMCS
        '
        resources.ApplyResources(Me.rbUsePMCS, "rbUsePMCS")
        Me.rbUsePMCS.Checked = True
        Me.TableLayoutPanel1.SetColumnSpan(Me.rbUsePMCS, 2)
        Me.rbUsePMCS.Name = "rbUsePMCS"
        Me.rbUsePMCS.TabStop = True
        Me.rbUsePMCS.UseVisualStyleBackColor = True
        '
        'rbUseArchive
        '
        resources.ApplyResources(Me.rbUseArchive, "rbUseArchive")
        Me.TableLayoutPanel1.SetColumnSpan(Me.rbUseArchive, 2)
        Me.rbUseArchive.Name = "rbUseArchive"
        Me.rbUseArchive.UseVisualStyleBackColor = True
        '
        'bOk
        '
        resources.ApplyResources(Me.bOk, "bOk")
        Me.bOk.Name = "bOk"
        Me.bOk.UseVisualStyleBackColor = True
        '
        'rbExisting
        '
        resources.ApplyResources(Me.rbExisting, "rbExisting")
        Me.TableLayoutPanel1.SetColumnSpan(Me.rbExisting, 2)
        Me.rbExisting.Name = "rbExisting"
        Me.rbExisting.UseVisualStyleBackColor = True
        '
        'fbd
        '
        resources.ApplyResources(Me.fbd, "fbd")
        '
        'ChoiceStartSettings
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChoiceStartSettings"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents rbUsePMCS As System.Windows.Forms.RadioButton
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents rbExisting As System.Windows.Forms.RadioButton
    Friend WithEvents fbd As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents rbUseArchive As System.Windows.Forms.RadioButton
End Class
