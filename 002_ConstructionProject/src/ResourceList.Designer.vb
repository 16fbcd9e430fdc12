<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ResourceList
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
        Me.resListBox = New System.Windows.Forms.ListBox()
        Me.searchTextBox = New System.Windows.Forms.TextBox()
        Me.searchByCode = New System.Windows.Forms.RadioButton()
        Me.searchByName = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'resListBox
        '
        Me.resListBox.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.resListBox.FormattingEnabled = True
        Me.resListBox.Location = New System.Drawing.Point(0, 0)
        Me.resListBox.Name = "resListBox"
        Me.resListBox.Size = New System.Drawing.Size(188, 186)
        Me.resListBox.TabIndex = 0
        '
        'searchTextBox
        '
        Me.searchTextBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.searchTextBox.Location = New System.Drawing.Point(75, 192)
        Me.searchTextBox.Name = "searchTextBox"
        Me.searchTextBox.Size = New System.Drawing.Size(113, 20)
        Me.searchTextBox.TabIndex = 1
        '
        'searchByCode
        '
        Me.searchByCode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.searchByCode.AutoSize = True
        Me.searchByCode.Location = New System.Drawing.Point(0, 213)
        Me.searchByCode.Name = "searchByCode"
        Me.searchByCode.Size = New System.Drawing.Size(44, 17)
        Me.searchByCode.TabIndex = 2
        Me.searchByCode.TabStop = True
        Me.searchByCode.Text = "Код"
        Me.searchByCode.UseVisualStyleBackColor = True
        '
        'searchByName
        '
        Me.searchByName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.searchByName.AutoSize = True
        Me.searchByName.Checked = True
        Me.searchByName.Location = New System.Drawing.Point(0, 193)
        Me.searchByName.Name = "searchByName"
        Me.searchByName.Size = New System.Drawing.Size(75, 17)
        Me.searchByName.TabIndex = 3
        Me.searchByName.TabStop = True
        Me.searchByName.Text = "Название"
        Me.searchByName.UseVisualStyleBackColor = True
        '
        'ResourceList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.searchByCode)
        Me.Controls.Add(Me.searchByName)
        Me.Controls.Add(Me.searchTextBox)
        Me.Controls.Add(Me.resListBox)
        Me.Name = "ResourceList"
        Me.Size = New System.Drawing.Size(190, 230)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents resListBox As System.Windows.Forms.ListBox
    Private WithEvents searchTextBox As System.Windows.Forms.TextBox
    Private WithEvents searchByCode As System.Windows.Forms.RadioButton
    Private WithEvents searchByName As System.Windows.Forms.RadioButton

End Class
