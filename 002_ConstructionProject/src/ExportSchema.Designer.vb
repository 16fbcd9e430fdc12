<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExportSchema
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ExportSchema))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tbName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tbPath = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.bCancel = New System.Windows.Forms.Button()
        Me.bExport = New System.Windows.Forms.Button()
        Me.bPath = New System.Windows.Forms.Button()
        Me.dgvShemas = New System.Windows.Forms.DataGridView()
        Me.colSelected = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sync = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IsReport = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.fbd = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgvShemas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.tbName, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.tbPath, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.bCancel, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.bExport, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.bPath, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.dgvShemas, 0, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'tbName
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbName, 3)
        resources.ApplyResources(Me.tbName, "tbName")
        Me.tbName.Name = "tbName"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'tbPath
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.tbPath, 2)
        resources.ApplyResources(Me.tbPath, "tbPath")
        Me.tbPath.Name = "tbPath"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label3, 2)
        Me.Label3.Name = "Label3"
        '
        'bCancel
        '
        resources.ApplyResources(Me.bCancel, "bCancel")
        Me.bCancel.Name = "bCancel"
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bExport
        '
        resources.ApplyResources(Me.bExport, "bExport")
        Me.bExport.Name = "bExport"
        Me.bExport.UseVisualStyleBackColor = True
        '
        'bPath
        '
        resources.ApplyResources(Me.bPath, "bPath")
        Me.bPath.Name = "bPath"
        Me.bPath.UseVisualStyleBackColor = True
        '
        'dgvShemas
        '
        Me.dgvShemas.AllowUserToAddRows = False
        Me.dgvShemas.AllowUserToDeleteRows = False
        Me.dgvShemas.AllowUserToResizeRows = False
        Me.dgvShemas.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgvShemas.BackgroundColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvShemas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgvShemas.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvShemas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colSelected, Me.ID, Me.Sync, Me.IsReport})
        Me.TableLayoutPanel1.SetColumnSpan(Me.dgvShemas, 4)
        resources.ApplyResources(Me.dgvShemas, "dgvShemas")
        Me.dgvShemas.MultiSelect = False
        Me.dgvShemas.Name = "dgvShemas"
        Me.dgvShemas.RowHeadersVisible = False
        Me.dgvShemas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'colSelected
        '
        Me.colSelected.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        resources.ApplyResources(Me.colSelected, "colSelected")
        Me.colSelected.Name = "colSelected"
        Me.colSelected.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.FillWeight = 102.4536!
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'Sync
        '
        Me.Sync.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Sync.DataPropertyName = "Sync"
        Me.Sync.FillWeight = 86.17589!
        resources.ApplyResources(Me.Sync, "Sync")
        Me.Sync.Name = "Sync"
        Me.Sync.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'IsReport
        '
        Me.IsReport.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.IsReport.DataPropertyName = "IsReport"
        resources.ApplyResources(Me.IsReport, "IsReport")
        Me.IsReport.Name = "IsReport"
        Me.IsReport.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'ExportSchema
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "ExportSchema"
        Me.ShowIcon = False
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.dgvShemas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tbPath As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bExport As System.Windows.Forms.Button
    Friend WithEvents bPath As System.Windows.Forms.Button
    Friend WithEvents fbd As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents dgvShemas As DataGridView
    Friend WithEvents colSelected As DataGridViewCheckBoxColumn
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents Sync As DataGridViewTextBoxColumn
    Friend WithEvents IsReport As DataGridViewTextBoxColumn
End Class
