<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ApplyFilterControlPanel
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ApplyFilterControlPanel))
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.ApplyFilterButton = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ClearFilterButton = New System.Windows.Forms.Button
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.ApplyFilterButton)
        Me.FlowLayoutPanel1.Controls.Add(Me.ClearFilterButton)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(60, 30)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'ApplyFilterButton
        '
        Me.ApplyFilterButton.ImageKey = "Filter.png"
        Me.ApplyFilterButton.ImageList = Me.ImageList1
        Me.ApplyFilterButton.Location = New System.Drawing.Point(3, 3)
        Me.ApplyFilterButton.Name = "ApplyFilterButton"
        Me.ApplyFilterButton.Size = New System.Drawing.Size(24, 23)
        Me.ApplyFilterButton.TabIndex = 4
        Me.ApplyFilterButton.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(243, Byte), Integer))
        Me.ImageList1.Images.SetKeyName(0, "Filter.png")
        Me.ImageList1.Images.SetKeyName(1, "ClearFilter.png")
        '
        'ClearFilterButton
        '
        Me.ClearFilterButton.ImageKey = "ClearFilter.png"
        Me.ClearFilterButton.ImageList = Me.ImageList1
        Me.ClearFilterButton.Location = New System.Drawing.Point(33, 3)
        Me.ClearFilterButton.Name = "ClearFilterButton"
        Me.ClearFilterButton.Size = New System.Drawing.Size(24, 23)
        Me.ClearFilterButton.TabIndex = 5
        Me.ClearFilterButton.UseVisualStyleBackColor = True
        '
        'ApplyFilterControlPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Margin = New System.Windows.Forms.Padding(0)
        Me.Name = "ApplyFilterControlPanel"
        Me.Size = New System.Drawing.Size(60, 30)
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents ApplyFilterButton As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents ClearFilterButton As System.Windows.Forms.Button

End Class
