<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class STM_Reference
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(STM_Reference))
        Me.tlp = New System.Windows.Forms.TableLayoutPanel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.CloseExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbPaste = New System.Windows.Forms.ToolStripButton()
        Me.tsbCopy = New System.Windows.Forms.ToolStripButton()
        Me.tsbCut = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbDelete = New System.Windows.Forms.ToolStripButton()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.tsbRefresh = New System.Windows.Forms.ToolStripButton()
        Me.tsSep = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbSelect = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbAddChild = New System.Windows.Forms.ToolStripButton()
        Me.tsbAdd = New System.Windows.Forms.ToolStripButton()
        Me.tlp.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlp
        '
        resources.ApplyResources(Me.tlp, "tlp")
        Me.tlp.Controls.Add(Me.ToolStrip1, 0, 0)
        Me.tlp.Name = "tlp"
        '
        'ToolStrip1
        '
        resources.ApplyResources(Me.ToolStrip1, "ToolStrip1")
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseExit, Me.ToolStripSeparator2, Me.tsbPaste, Me.tsbCopy, Me.tsbCut, Me.ToolStripSeparator1, Me.tsbDelete, Me.tsbEdit, Me.tsbRefresh, Me.tsSep, Me.tsbSelect, Me.ToolStripSeparator3, Me.tsbAddChild, Me.tsbAdd})
        Me.ToolStrip1.Name = "ToolStrip1"
        '
        'CloseExit
        '
        Me.CloseExit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.CloseExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CloseExit.Image = Global.ConstructionProject.My.Resources.Resources.Exit2
        resources.ApplyResources(Me.CloseExit, "CloseExit")
        Me.CloseExit.Name = "CloseExit"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'tsbPaste
        '
        Me.tsbPaste.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbPaste.Image = Global.ConstructionProject.My.Resources.Resources.page_paste
        resources.ApplyResources(Me.tsbPaste, "tsbPaste")
        Me.tsbPaste.Name = "tsbPaste"
        '
        'tsbCopy
        '
        Me.tsbCopy.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCopy.Image = Global.ConstructionProject.My.Resources.Resources.page_2_copy
        resources.ApplyResources(Me.tsbCopy, "tsbCopy")
        Me.tsbCopy.Name = "tsbCopy"
        '
        'tsbCut
        '
        Me.tsbCut.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbCut.Image = Global.ConstructionProject.My.Resources.Resources.cut_red
        resources.ApplyResources(Me.tsbCut, "tsbCut")
        Me.tsbCut.Name = "tsbCut"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'tsbDelete
        '
        Me.tsbDelete.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbDelete.Image = Global.ConstructionProject.My.Resources.Resources.delete_16
        resources.ApplyResources(Me.tsbDelete, "tsbDelete")
        Me.tsbDelete.Name = "tsbDelete"
        '
        'tsbEdit
        '
        Me.tsbEdit.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbEdit.Image = Global.ConstructionProject.My.Resources.Resources.edit_16
        resources.ApplyResources(Me.tsbEdit, "tsbEdit")
        Me.tsbEdit.Name = "tsbEdit"
        '
        'tsbRefresh
        '
        Me.tsbRefresh.Image = Global.ConstructionProject.My.Resources.Resources.arrow_circle_double
        resources.ApplyResources(Me.tsbRefresh, "tsbRefresh")
        Me.tsbRefresh.Name = "tsbRefresh"
        '
        'tsSep
        '
        Me.tsSep.Name = "tsSep"
        resources.ApplyResources(Me.tsSep, "tsSep")
        '
        'tsbSelect
        '
        Me.tsbSelect.Image = Global.ConstructionProject.My.Resources.Resources.shape_square_select
        resources.ApplyResources(Me.tsbSelect, "tsbSelect")
        Me.tsbSelect.Name = "tsbSelect"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'tsbAddChild
        '
        Me.tsbAddChild.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAddChild.Image = Global.ConstructionProject.My.Resources.Resources.node_select_child
        resources.ApplyResources(Me.tsbAddChild, "tsbAddChild")
        Me.tsbAddChild.Name = "tsbAddChild"
        '
        'tsbAdd
        '
        Me.tsbAdd.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.tsbAdd.Image = Global.ConstructionProject.My.Resources.Resources.add_16
        resources.ApplyResources(Me.tsbAdd, "tsbAdd")
        Me.tsbAdd.Name = "tsbAdd"
        '
        'STM_Reference
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tlp)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "STM_Reference"
        Me.ShowInTaskbar = False
        Me.tlp.ResumeLayout(False)
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tlp As TableLayoutPanel
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents tsbDelete As ToolStripButton
    Friend WithEvents tsbEdit As ToolStripButton
    Friend WithEvents tsbRefresh As ToolStripButton
    Friend WithEvents tsSep As ToolStripSeparator
    Friend WithEvents tsbSelect As ToolStripButton
    Friend WithEvents tsbAdd As ToolStripButton
    Friend WithEvents tsbAddChild As ToolStripButton
    Friend WithEvents tsbPaste As ToolStripButton
    Friend WithEvents tsbCopy As ToolStripButton
    Friend WithEvents tsbCut As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents CloseExit As ToolStripButton
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
End Class
