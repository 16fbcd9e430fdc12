<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ErrorMessageForm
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
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.lMessage = New System.Windows.Forms.Label()
        Me.bOk = New System.Windows.Forms.Button()
        Me.bDetail = New System.Windows.Forms.Button()
        Me.tbMessageDetail = New System.Windows.Forms.TextBox()
        Me.tlp.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlp
        '
        Me.tlp.ColumnCount = 4
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 53.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 109.0!))
        Me.tlp.Controls.Add(Me.PictureBox1, 0, 0)
        Me.tlp.Controls.Add(Me.lMessage, 2, 0)
        Me.tlp.Controls.Add(Me.bOk, 3, 2)
        Me.tlp.Controls.Add(Me.bDetail, 0, 2)
        Me.tlp.Controls.Add(Me.tbMessageDetail, 0, 3)
        Me.tlp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlp.Location = New System.Drawing.Point(0, 0)
        Me.tlp.Margin = New System.Windows.Forms.Padding(4)
        Me.tlp.Name = "tlp"
        Me.tlp.Padding = New System.Windows.Forms.Padding(27, 25, 27, 25)
        Me.tlp.RowCount = 4
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 12.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 37.0!))
        Me.tlp.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlp.Size = New System.Drawing.Size(583, 503)
        Me.tlp.TabIndex = 0
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.UltraXLS.My.Resources.Images._Error
        Me.PictureBox1.Location = New System.Drawing.Point(31, 29)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(43, 39)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'lMessage
        '
        Me.lMessage.AutoSize = True
        Me.tlp.SetColumnSpan(Me.lMessage, 2)
        Me.lMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lMessage.Location = New System.Drawing.Point(107, 25)
        Me.lMessage.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lMessage.Name = "lMessage"
        Me.lMessage.Size = New System.Drawing.Size(445, 50)
        Me.lMessage.TabIndex = 1
        Me.lMessage.Text = "message"
        Me.lMessage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bOk
        '
        Me.bOk.Dock = System.Windows.Forms.DockStyle.Fill
        Me.bOk.Location = New System.Drawing.Point(451, 91)
        Me.bOk.Margin = New System.Windows.Forms.Padding(4)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(101, 29)
        Me.bOk.TabIndex = 2
        Me.bOk.Text = "ОК"
        Me.bOk.UseVisualStyleBackColor = True
        '
        'bDetail
        '
        Me.tlp.SetColumnSpan(Me.bDetail, 3)
        Me.bDetail.Dock = System.Windows.Forms.DockStyle.Left
        Me.bDetail.Image = Global.UltraXLS.My.Resources.Images.Expand
        Me.bDetail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDetail.Location = New System.Drawing.Point(31, 91)
        Me.bDetail.Margin = New System.Windows.Forms.Padding(4)
        Me.bDetail.Name = "bDetail"
        Me.bDetail.Size = New System.Drawing.Size(109, 29)
        Me.bDetail.TabIndex = 3
        Me.bDetail.Text = "Детали"
        Me.bDetail.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.bDetail.UseVisualStyleBackColor = True
        '
        'tbMessageDetail
        '
        Me.tlp.SetColumnSpan(Me.tbMessageDetail, 4)
        Me.tbMessageDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tbMessageDetail.Location = New System.Drawing.Point(31, 128)
        Me.tbMessageDetail.Margin = New System.Windows.Forms.Padding(4)
        Me.tbMessageDetail.Multiline = True
        Me.tbMessageDetail.Name = "tbMessageDetail"
        Me.tbMessageDetail.ReadOnly = True
        Me.tbMessageDetail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.tbMessageDetail.Size = New System.Drawing.Size(521, 346)
        Me.tbMessageDetail.TabIndex = 4
        Me.tbMessageDetail.Visible = False
        '
        'ErrorMessageForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(583, 503)
        Me.Controls.Add(Me.tlp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ErrorMessageForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ErrorMessage"
        Me.tlp.ResumeLayout(False)
        Me.tlp.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tlp As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lMessage As System.Windows.Forms.Label
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents bDetail As System.Windows.Forms.Button
    Friend WithEvents tbMessageDetail As System.Windows.Forms.TextBox
End Class
