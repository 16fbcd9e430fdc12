<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class LicManagement
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LicManagement))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lb_PCID_Head = New System.Windows.Forms.Label()
        Me.lb_compID = New System.Windows.Forms.Label()
        Me.lb_ExpDateHead = New System.Windows.Forms.Label()
        Me.lb_TypeHead = New System.Windows.Forms.Label()
        Me.lb_ExpDate = New System.Windows.Forms.Label()
        Me.lb_AddPeriods = New System.Windows.Forms.Label()
        Me.lb_Total = New System.Windows.Forms.Label()
        Me.lb_TotalUSD = New System.Windows.Forms.Label()
        Me.bt_Cancel = New System.Windows.Forms.Button()
        Me.cb_LicType = New System.Windows.Forms.ComboBox()
        Me.cb_LicPeriod = New System.Windows.Forms.ComboBox()
        Me.bt_Purchase = New System.Windows.Forms.Button()
        Me.DGView1_Main = New System.Windows.Forms.DataGridView()
        Me.PKDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PCIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LTYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EXPDateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UsrCompBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bt_TryFree = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DGView1_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UsrCompBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.lb_PCID_Head, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_compID, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_ExpDateHead, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_TypeHead, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_ExpDate, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_AddPeriods, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_Total, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lb_TotalUSD, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_Cancel, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.cb_LicType, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.cb_LicPeriod, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_Purchase, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DGView1_Main, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.bt_TryFree, 4, 6)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'lb_PCID_Head
        '
        resources.ApplyResources(Me.lb_PCID_Head, "lb_PCID_Head")
        Me.lb_PCID_Head.Name = "lb_PCID_Head"
        '
        'lb_compID
        '
        Me.lb_compID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lb_compID, "lb_compID")
        Me.lb_compID.Name = "lb_compID"
        '
        'lb_ExpDateHead
        '
        resources.ApplyResources(Me.lb_ExpDateHead, "lb_ExpDateHead")
        Me.lb_ExpDateHead.Name = "lb_ExpDateHead"
        '
        'lb_TypeHead
        '
        resources.ApplyResources(Me.lb_TypeHead, "lb_TypeHead")
        Me.lb_TypeHead.Name = "lb_TypeHead"
        '
        'lb_ExpDate
        '
        Me.lb_ExpDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lb_ExpDate, "lb_ExpDate")
        Me.lb_ExpDate.Name = "lb_ExpDate"
        '
        'lb_AddPeriods
        '
        resources.ApplyResources(Me.lb_AddPeriods, "lb_AddPeriods")
        Me.lb_AddPeriods.Name = "lb_AddPeriods"
        '
        'lb_Total
        '
        resources.ApplyResources(Me.lb_Total, "lb_Total")
        Me.lb_Total.Name = "lb_Total"
        '
        'lb_TotalUSD
        '
        Me.lb_TotalUSD.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.lb_TotalUSD, "lb_TotalUSD")
        Me.lb_TotalUSD.ForeColor = System.Drawing.Color.Maroon
        Me.lb_TotalUSD.Name = "lb_TotalUSD"
        '
        'bt_Cancel
        '
        resources.ApplyResources(Me.bt_Cancel, "bt_Cancel")
        Me.bt_Cancel.Name = "bt_Cancel"
        Me.bt_Cancel.UseVisualStyleBackColor = True
        '
        'cb_LicType
        '
        resources.ApplyResources(Me.cb_LicType, "cb_LicType")
        Me.cb_LicType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_LicType.FormattingEnabled = True
        Me.cb_LicType.Name = "cb_LicType"
        '
        'cb_LicPeriod
        '
        resources.ApplyResources(Me.cb_LicPeriod, "cb_LicPeriod")
        Me.cb_LicPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cb_LicPeriod.FormattingEnabled = True
        Me.cb_LicPeriod.Name = "cb_LicPeriod"
        '
        'bt_Purchase
        '
        resources.ApplyResources(Me.bt_Purchase, "bt_Purchase")
        Me.bt_Purchase.BackColor = System.Drawing.SystemColors.Control
        Me.bt_Purchase.ForeColor = System.Drawing.Color.Green
        Me.bt_Purchase.Name = "bt_Purchase"
        Me.TableLayoutPanel1.SetRowSpan(Me.bt_Purchase, 2)
        Me.bt_Purchase.UseVisualStyleBackColor = True
        '
        'DGView1_Main
        '
        Me.DGView1_Main.AllowUserToAddRows = False
        Me.DGView1_Main.AllowUserToDeleteRows = False
        Me.DGView1_Main.AllowUserToResizeRows = False
        resources.ApplyResources(Me.DGView1_Main, "DGView1_Main")
        Me.DGView1_Main.AutoGenerateColumns = False
        Me.DGView1_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGView1_Main.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PKDataGridViewTextBoxColumn, Me.PCIDDataGridViewTextBoxColumn, Me.LTYPEDataGridViewTextBoxColumn, Me.EXPDateDataGridViewTextBoxColumn})
        Me.TableLayoutPanel1.SetColumnSpan(Me.DGView1_Main, 4)
        Me.DGView1_Main.DataSource = Me.UsrCompBindingSource
        Me.DGView1_Main.GridColor = System.Drawing.SystemColors.ControlLight
        Me.DGView1_Main.Name = "DGView1_Main"
        Me.DGView1_Main.ReadOnly = True
        Me.DGView1_Main.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'PKDataGridViewTextBoxColumn
        '
        Me.PKDataGridViewTextBoxColumn.DataPropertyName = "PK"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.PKDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.PKDataGridViewTextBoxColumn, "PKDataGridViewTextBoxColumn")
        Me.PKDataGridViewTextBoxColumn.Name = "PKDataGridViewTextBoxColumn"
        Me.PKDataGridViewTextBoxColumn.ReadOnly = True
        '
        'PCIDDataGridViewTextBoxColumn
        '
        Me.PCIDDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PCIDDataGridViewTextBoxColumn.DataPropertyName = "PCID"
        resources.ApplyResources(Me.PCIDDataGridViewTextBoxColumn, "PCIDDataGridViewTextBoxColumn")
        Me.PCIDDataGridViewTextBoxColumn.Name = "PCIDDataGridViewTextBoxColumn"
        Me.PCIDDataGridViewTextBoxColumn.ReadOnly = True
        '
        'LTYPEDataGridViewTextBoxColumn
        '
        Me.LTYPEDataGridViewTextBoxColumn.DataPropertyName = "LTYPE"
        DataGridViewCellStyle4.Format = "PRO;;STD"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.LTYPEDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.LTYPEDataGridViewTextBoxColumn, "LTYPEDataGridViewTextBoxColumn")
        Me.LTYPEDataGridViewTextBoxColumn.Name = "LTYPEDataGridViewTextBoxColumn"
        Me.LTYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'EXPDateDataGridViewTextBoxColumn
        '
        Me.EXPDateDataGridViewTextBoxColumn.DataPropertyName = "EXPDate"
        resources.ApplyResources(Me.EXPDateDataGridViewTextBoxColumn, "EXPDateDataGridViewTextBoxColumn")
        Me.EXPDateDataGridViewTextBoxColumn.Name = "EXPDateDataGridViewTextBoxColumn"
        Me.EXPDateDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UsrCompBindingSource
        '
        Me.UsrCompBindingSource.DataSource = GetType(wsUL.UsrComp)
        '
        'bt_TryFree
        '
        resources.ApplyResources(Me.bt_TryFree, "bt_TryFree")
        Me.bt_TryFree.BackColor = System.Drawing.SystemColors.Control
        Me.bt_TryFree.ForeColor = System.Drawing.Color.DodgerBlue
        Me.bt_TryFree.Name = "bt_TryFree"
        Me.bt_TryFree.UseVisualStyleBackColor = True
        '
        'LicManagement
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "LicManagement"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.DGView1_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UsrCompBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents DGView1_Main As DataGridView
    Friend WithEvents bt_Purchase As Button
    Friend WithEvents bt_Cancel As Button
    Friend WithEvents UsrCompBindingSource As BindingSource
    Friend WithEvents lb_PCID_Head As Label
    Friend WithEvents lb_compID As Label
    Friend WithEvents lb_ExpDateHead As Label
    Friend WithEvents lb_TypeHead As Label
    Friend WithEvents lb_ExpDate As Label
    Friend WithEvents lb_AddPeriods As Label
    Friend WithEvents lb_Total As Label
    Friend WithEvents lb_TotalUSD As Label
    Friend WithEvents cb_LicType As ComboBox
    Friend WithEvents cb_LicPeriod As ComboBox
    Friend WithEvents PKDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PCIDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LTYPEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EXPDateDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents bt_TryFree As Button
End Class
