<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReplaceAllDialog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReplaceAllDialog))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lMessage = New System.Windows.Forms.Label()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bReplace = New System.Windows.Forms.Button()
        Me.bReplaceAll = New System.Windows.Forms.Button()
        Me.bp_CancelAll = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.PictureBox1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lMessage, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.bReplace, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bReplaceAll, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bp_CancelAll, 4, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Image = My.Resources.Resources.question
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'lMessage
        '
        resources.ApplyResources(Me.lMessage, "lMessage")
        Me.TableLayoutPanel1.SetColumnSpan(Me.lMessage, 4)
        Me.lMessage.Name = "lMessage"
        '
        'bCancel
        '
        resources.ApplyResources(Me.bCancel, "bCancel")
        Me.bCancel.Name = "bCancel"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bReplace
        '
        resources.ApplyResources(Me.bReplace, "bReplace")
        Me.bReplace.Name = "bReplace"
        Me.bReplace.UseVisualStyleBackColor = True
        '
        'bReplaceAll
        '
        resources.ApplyResources(Me.bReplaceAll, "bReplaceAll")
        Me.bReplaceAll.Name = "bReplaceAll"
        Me.bReplaceAll.UseVisualStyleBackColor = True
        '
        'bp_CancelAll
        '
        resources.ApplyResources(Me.bp_CancelAll, "bp_CancelAll")
        Me.bp_CancelAll.Name = "bp_CancelAll"
        Me.bp_CancelAll.UseVisualStyleBackColor = True
        '
        'ReplaceAllDialog
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ReplaceAllDialog"
        Me.ShowIcon = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lMessage As System.Windows.Forms.Label
    Friend WithEvents bReplace As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bReplaceAll As System.Windows.Forms.Button
    Friend WithEvents bp_CancelAll As System.Windows.Forms.Button
End Class
