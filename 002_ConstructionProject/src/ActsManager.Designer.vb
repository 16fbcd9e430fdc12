<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActsManager
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActsManager))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim dataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Button1_OK = New System.Windows.Forms.Button()
        Me.Button2_Cancel = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1_Acts = New System.Windows.Forms.DataGridView()
        Me.ActCost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActNumber = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActsFV = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3_SubContractor = New System.Windows.Forms.Label()
        Me.Label3_TaskID = New System.Windows.Forms.Label()
        Me.Label4_INOUT = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Label4_TotalFV = New System.Windows.Forms.Label()
        Me.Label3_ActsFV = New System.Windows.Forms.Label()
        CType(Me.DataGridView1_Acts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1_OK
        '
        resources.ApplyResources(Me.Button1_OK, "Button1_OK")
        Me.Button1_OK.Name = "Button1_OK"
        Me.Button1_OK.UseVisualStyleBackColor = True
        '
        'Button2_Cancel
        '
        Me.Button2_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.Button2_Cancel, "Button2_Cancel")
        Me.Button2_Cancel.Name = "Button2_Cancel"
        Me.Button2_Cancel.UseVisualStyleBackColor = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label1.Name = "Label1"
        '
        'DataGridView1_Acts
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_Acts.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1_Acts.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1_Acts.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ActCost, Me.ActNumber, Me.ActDate, Me.ActsFV})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1_Acts.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.DataGridView1_Acts, "DataGridView1_Acts")
        Me.DataGridView1_Acts.Name = "DataGridView1_Acts"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1_Acts.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        '
        'ActCost
        '
        dataGridViewCellStyle4.Format = "C2"
        dataGridViewCellStyle4.NullValue = Nothing
        Me.ActCost.DefaultCellStyle = dataGridViewCellStyle4
        resources.ApplyResources(Me.ActCost, "ActCost")
        Me.ActCost.Name = "ActCost"
        '
        'ActNumber
        '
        resources.ApplyResources(Me.ActNumber, "ActNumber")
        Me.ActNumber.Name = "ActNumber"
        '
        'ActDate
        '
        resources.ApplyResources(Me.ActDate, "ActDate")
        Me.ActDate.Name = "ActDate"
        Me.ActDate.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        '
        'ActsFV
        '
        resources.ApplyResources(Me.ActsFV, "ActsFV")
        Me.ActsFV.Name = "ActsFV"
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3_SubContractor
        '
        Me.Label3_SubContractor.AutoEllipsis = True
        resources.ApplyResources(Me.Label3_SubContractor, "Label3_SubContractor")
        Me.Label3_SubContractor.ForeColor = System.Drawing.Color.Maroon
        Me.Label3_SubContractor.Name = "Label3_SubContractor"
        '
        'Label3_TaskID
        '
        resources.ApplyResources(Me.Label3_TaskID, "Label3_TaskID")
        Me.Label3_TaskID.Name = "Label3_TaskID"
        '
        'Label4_INOUT
        '
        resources.ApplyResources(Me.Label4_INOUT, "Label4_INOUT")
        Me.Label4_INOUT.Name = "Label4_INOUT"
        '
        'SplitContainer1
        '
        resources.ApplyResources(Me.SplitContainer1, "SplitContainer1")
        Me.SplitContainer1.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DataGridView1_Acts)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        '
        'SplitContainer2
        '
        resources.ApplyResources(Me.SplitContainer2, "SplitContainer2")
        Me.SplitContainer2.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3_TaskID)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3_SubContractor)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4_TotalFV)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label4_INOUT)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label3_ActsFV)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button2_Cancel)
        Me.SplitContainer2.Panel2.Controls.Add(Me.Button1_OK)
        '
        'Label4_TotalFV
        '
        Me.Label4_TotalFV.AutoEllipsis = True
        resources.ApplyResources(Me.Label4_TotalFV, "Label4_TotalFV")
        Me.Label4_TotalFV.Name = "Label4_TotalFV"
        '
        'Label3_ActsFV
        '
        resources.ApplyResources(Me.Label3_ActsFV, "Label3_ActsFV")
        Me.Label3_ActsFV.ForeColor = System.Drawing.Color.ForestGreen
        Me.Label3_ActsFV.Name = "Label3_ActsFV"
        '
        'ActsManager
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Button2_Cancel
        Me.Controls.Add(Me.SplitContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ActsManager"
        CType(Me.DataGridView1_Acts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.PerformLayout()
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1_OK As Button
    Friend WithEvents Button2_Cancel As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents DataGridView1_Acts As DataGridView
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3_SubContractor As System.Windows.Forms.Label
    Friend WithEvents Label3_TaskID As System.Windows.Forms.Label
    Friend WithEvents Label4_INOUT As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents ActCost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActNumber As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ActsFV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4_TotalFV As Label
    Friend WithEvents Label3_ActsFV As Label
End Class
