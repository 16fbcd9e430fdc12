<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FilterControlPanel
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FilterControlPanel))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.FilterControlPanel_CutButton = New System.Windows.Forms.Button()
        Me.FilterControlPanel_CopyButton = New System.Windows.Forms.Button()
        Me.FilterControlPanel_PastButton = New System.Windows.Forms.Button()
        Me.FilterControlPanel_InsRowButton = New System.Windows.Forms.Button()
        Me.FilterControlPanel_RemoveRowButton = New System.Windows.Forms.Button()
        Me.FilterControlPanelImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.FilterControlPanel_CutButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.FilterControlPanel_CopyButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.FilterControlPanel_PastButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.FilterControlPanel_InsRowButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.FilterControlPanel_RemoveRowButton)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(150, 30)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'FilterControlPanel_CutButton
        '
        Me.FilterControlPanel_CutButton.ImageKey = "Cut.png"
        Me.FilterControlPanel_CutButton.ImageList = Me.FilterControlPanelImageList
        Me.FilterControlPanel_CutButton.Location = New System.Drawing.Point(3, 3)
        Me.FilterControlPanel_CutButton.Name = "FilterControlPanel_CutButton"
        Me.FilterControlPanel_CutButton.Size = New System.Drawing.Size(23, 23)
        Me.FilterControlPanel_CutButton.TabIndex = 5
        Me.FilterControlPanel_CutButton.UseVisualStyleBackColor = True
        '
        'FilterControlPanel_CopyButton
        '
        Me.FilterControlPanel_CopyButton.ImageKey = "Copy.png"
        Me.FilterControlPanel_CopyButton.ImageList = Me.FilterControlPanelImageList
        Me.FilterControlPanel_CopyButton.Location = New System.Drawing.Point(32, 3)
        Me.FilterControlPanel_CopyButton.Name = "FilterControlPanel_CopyButton"
        Me.FilterControlPanel_CopyButton.Size = New System.Drawing.Size(23, 23)
        Me.FilterControlPanel_CopyButton.TabIndex = 6
        Me.FilterControlPanel_CopyButton.UseVisualStyleBackColor = True
        '
        'FilterControlPanel_PastButton
        '
        Me.FilterControlPanel_PastButton.ImageKey = "Past.png"
        Me.FilterControlPanel_PastButton.ImageList = Me.FilterControlPanelImageList
        Me.FilterControlPanel_PastButton.Location = New System.Drawing.Point(61, 3)
        Me.FilterControlPanel_PastButton.Name = "FilterControlPanel_PastButton"
        Me.FilterControlPanel_PastButton.Size = New System.Drawing.Size(23, 23)
        Me.FilterControlPanel_PastButton.TabIndex = 7
        Me.FilterControlPanel_PastButton.UseVisualStyleBackColor = True
        '
        'FilterControlPanel_InsRowButton
        '
        Me.FilterControlPanel_InsRowButton.ImageKey = "InsRow.png"
        Me.FilterControlPanel_InsRowButton.ImageList = Me.FilterControlPanelImageList
        Me.FilterControlPanel_InsRowButton.Location = New System.Drawing.Point(90, 3)
        Me.FilterControlPanel_InsRowButton.Name = "FilterControlPanel_InsRowButton"
        Me.FilterControlPanel_InsRowButton.Size = New System.Drawing.Size(23, 23)
        Me.FilterControlPanel_InsRowButton.TabIndex = 8
        Me.FilterControlPanel_InsRowButton.UseVisualStyleBackColor = True
        '
        'FilterControlPanel_RemoveRowButton
        '
        Me.FilterControlPanel_RemoveRowButton.ImageKey = "RemoveRow.png"
        Me.FilterControlPanel_RemoveRowButton.ImageList = Me.FilterControlPanelImageList
        Me.FilterControlPanel_RemoveRowButton.Location = New System.Drawing.Point(119, 3)
        Me.FilterControlPanel_RemoveRowButton.Name = "FilterControlPanel_RemoveRowButton"
        Me.FilterControlPanel_RemoveRowButton.Size = New System.Drawing.Size(26, 23)
        Me.FilterControlPanel_RemoveRowButton.TabIndex = 9
        Me.FilterControlPanel_RemoveRowButton.UseVisualStyleBackColor = True
        '
        'FilterControlPanelImageList
        '
        Me.FilterControlPanelImageList.ImageStream = CType(resources.GetObject("FilterControlPanelImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.FilterControlPanelImageList.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.FilterControlPanelImageList.Images.SetKeyName(0, "Copy.png")
        Me.FilterControlPanelImageList.Images.SetKeyName(1, "Cut.png")
        Me.FilterControlPanelImageList.Images.SetKeyName(2, "InsRow.png")
        Me.FilterControlPanelImageList.Images.SetKeyName(3, "Past.png")
        Me.FilterControlPanelImageList.Images.SetKeyName(4, "RemoveRow.png")
        '
        'FilterControlPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Name = "FilterControlPanel"
        Me.Size = New System.Drawing.Size(150, 30)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
    Friend WithEvents FilterControlPanel_CutButton As Button
    Friend WithEvents FilterControlPanel_CopyButton As Button
    Friend WithEvents FilterControlPanel_PastButton As Button
    Friend WithEvents FilterControlPanel_InsRowButton As Button
    Friend WithEvents FilterControlPanel_RemoveRowButton As Button
    Friend WithEvents FilterControlPanelImageList As ImageList

End Class
