<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExtError
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExtError))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.ErrDescription = New System.Windows.Forms.RichTextBox
        Me.ErrDetails = New System.Windows.Forms.RichTextBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.DetailsButton = New System.Windows.Forms.Button
        Me.OKButton = New System.Windows.Forms.Button
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AccessibleDescription = Nothing
        Me.TableLayoutPanel1.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.BackgroundImage = Nothing
        Me.TableLayoutPanel1.Controls.Add(Me.ErrDescription, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ErrDetails, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 1)
        Me.TableLayoutPanel1.Font = Nothing
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'ErrDescription
        '
        Me.ErrDescription.AccessibleDescription = Nothing
        Me.ErrDescription.AccessibleName = Nothing
        resources.ApplyResources(Me.ErrDescription, "ErrDescription")
        Me.ErrDescription.BackgroundImage = Nothing
        Me.ErrDescription.Font = Nothing
        Me.ErrDescription.Name = "ErrDescription"
        Me.ErrDescription.ReadOnly = True
        '
        'ErrDetails
        '
        Me.ErrDetails.AccessibleDescription = Nothing
        Me.ErrDetails.AccessibleName = Nothing
        resources.ApplyResources(Me.ErrDetails, "ErrDetails")
        Me.ErrDetails.BackgroundImage = Nothing
        Me.ErrDetails.Font = Nothing
        Me.ErrDetails.Name = "ErrDetails"
        Me.ErrDetails.ReadOnly = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AccessibleDescription = Nothing
        Me.TableLayoutPanel2.AccessibleName = Nothing
        resources.ApplyResources(Me.TableLayoutPanel2, "TableLayoutPanel2")
        Me.TableLayoutPanel2.BackgroundImage = Nothing
        Me.TableLayoutPanel2.Controls.Add(Me.DetailsButton, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.OKButton, 2, 0)
        Me.TableLayoutPanel2.Font = Nothing
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        '
        'DetailsButton
        '
        Me.DetailsButton.AccessibleDescription = Nothing
        Me.DetailsButton.AccessibleName = Nothing
        resources.ApplyResources(Me.DetailsButton, "DetailsButton")
        Me.DetailsButton.BackgroundImage = Nothing
        Me.DetailsButton.Font = Nothing
        Me.DetailsButton.Name = "DetailsButton"
        Me.DetailsButton.UseVisualStyleBackColor = True
        '
        'OKButton
        '
        Me.OKButton.AccessibleDescription = Nothing
        Me.OKButton.AccessibleName = Nothing
        resources.ApplyResources(Me.OKButton, "OKButton")
        Me.OKButton.BackgroundImage = Nothing
        Me.OKButton.Font = Nothing
        Me.OKButton.Name = "OKButton"
        Me.OKButton.UseVisualStyleBackColor = True
        '
        'ExtError
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Font = Nothing
        Me.Icon = Nothing
        Me.Name = "ExtError"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents ErrDescription As System.Windows.Forms.RichTextBox
    Friend WithEvents ErrDetails As System.Windows.Forms.RichTextBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DetailsButton As System.Windows.Forms.Button
    Friend WithEvents OKButton As System.Windows.Forms.Button

End Class
