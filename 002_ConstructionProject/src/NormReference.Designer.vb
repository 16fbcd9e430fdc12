<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NormReference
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NormReference))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton()
        Me.tsSep = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsbSelect = New System.Windows.Forms.ToolStripButton()
        Me.bt_Cancel = New System.Windows.Forms.ToolStripButton()
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip1.SuspendLayout()
        Me.tlp.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbAdd, Me.tsbEdit, Me.tsbDelete, Me.tsSep, Me.tsbRefresh, Me.tsbSelect, Me.bt_Cancel})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'tsbAdd
        '
        Me.tsbAdd.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAdd.Image = My.Resources.Resources.add_16
        resources.ApplyResources(Me.tsbAdd, "tsbAdd")
        Me.tsbAdd.Name = "tsbAdd"
        '
        'tsbEdit
        '
        Me.tsbEdit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbEdit.Image = My.Resources.Resources.edit_16
        resources.ApplyResources(Me.tsbEdit, "tsbEdit")
        Me.tsbEdit.Name = "tsbEdit"
        '
        'tsbDelete
        '
        Me.tsbDelete.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDelete.Image = My.Resources.Resources.delete_16
        resources.ApplyResources(Me.tsbDelete, "tsbDelete")
        Me.tsbDelete.Name = "tsbDelete"
        '
        'tsSep
        '
        Me.tsSep.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsSep.Name = "tsSep"
        resources.ApplyResources(Me.tsSep, "tsSep")
        '
        'tsbRefresh
        '
        Me.tsbRefresh.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbRefresh.Image = My.Resources.Resources.arrow_circle_double
        resources.ApplyResources(Me.tsbRefresh, "tsbRefresh")
        Me.tsbRefresh.Name = "tsbRefresh"
        '
        'tsbSelect
        '
        Me.tsbSelect.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbSelect.Image = My.Resources.Resources.shape_square_select
        resources.ApplyResources(Me.tsbSelect, "tsbSelect")
        Me.tsbSelect.Name = "tsbSelect"
        '
        'bt_Cancel
        '
        Me.bt_Cancel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.bt_Cancel.Image = My.Resources.Resources.Exit2
        resources.ApplyResources(Me.bt_Cancel, "bt_Cancel")
        Me.bt_Cancel.Name = "bt_Cancel"
        '
        'tlp
        '
        resources.ApplyResources(Me.tlp, "tlp")
        Me.tlp.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.tlp.Name = "tlp"
        '
        'NormReference
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlp)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "NormReference"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tlp.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbEdit As ToolStripButton
    Friend WithEvents tlp As TableLayoutPanel
    Friend WithEvents tsbRefresh As ToolStripButton
    Friend WithEvents tsbSelect As ToolStripButton
    Friend WithEvents tsbAdd As ToolStripButton
    Friend WithEvents tsSep As ToolStripSeparator
    Friend WithEvents tsbDelete As ToolStripButton
    Friend WithEvents bt_Cancel As ToolStripButton
End Class
