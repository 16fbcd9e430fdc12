<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ReservedFieldsControl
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ReservedFieldsControl))
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgvReservedFields = New System.Windows.Forms.DataGridView()
        Me.ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColAlias = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColCaption = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColServerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColType = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ColReservedBy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColDescription = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.dgvReservedFields, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgvReservedFields
        '
        Me.dgvReservedFields.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.dgvReservedFields.BackgroundColor = System.Drawing.SystemColors.Window
        Me.dgvReservedFields.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvReservedFields.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColName, Me.ColAlias, Me.ColCaption, Me.ColServerName, Me.ColType, Me.ColReservedBy, Me.ColDescription})
        resources.ApplyResources(Me.dgvReservedFields, "dgvReservedFields")
        Me.dgvReservedFields.Name = "dgvReservedFields"
        Me.dgvReservedFields.RowTemplate.Height = 24
        '
        'ColName
        '
        Me.ColName.DataPropertyName = "Name"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.ColName.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.ColName, "ColName")
        Me.ColName.Name = "ColName"
        '
        'ColAlias
        '
        Me.ColAlias.DataPropertyName = "Alias"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.ColAlias.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.ColAlias, "ColAlias")
        Me.ColAlias.Name = "ColAlias"
        '
        'ColCaption
        '
        Me.ColCaption.DataPropertyName = "Caption"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.ColCaption.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.ColCaption, "ColCaption")
        Me.ColCaption.Name = "ColCaption"
        '
        'ColServerName
        '
        Me.ColServerName.DataPropertyName = "ServerName"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.ColServerName.DefaultCellStyle = DataGridViewCellStyle4
        resources.ApplyResources(Me.ColServerName, "ColServerName")
        Me.ColServerName.Name = "ColServerName"
        '
        'ColType
        '
        Me.ColType.DataPropertyName = "FieldType"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.ColType.DefaultCellStyle = DataGridViewCellStyle5
        Me.ColType.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.ColType.DisplayStyleForCurrentCellOnly = True
        resources.ApplyResources(Me.ColType, "ColType")
        Me.ColType.Name = "ColType"
        '
        'ColReservedBy
        '
        Me.ColReservedBy.DataPropertyName = "ReservedBy"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        Me.ColReservedBy.DefaultCellStyle = DataGridViewCellStyle6
        resources.ApplyResources(Me.ColReservedBy, "ColReservedBy")
        Me.ColReservedBy.Name = "ColReservedBy"
        Me.ColReservedBy.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColReservedBy.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ColDescription
        '
        Me.ColDescription.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ColDescription.DataPropertyName = "Description"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopLeft
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColDescription.DefaultCellStyle = DataGridViewCellStyle7
        resources.ApplyResources(Me.ColDescription, "ColDescription")
        Me.ColDescription.Name = "ColDescription"
        '
        'ReservedFieldsControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgvReservedFields)
        Me.Name = "ReservedFieldsControl"
        CType(Me.dgvReservedFields, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents dgvReservedFields As System.Windows.Forms.DataGridView
    Friend WithEvents ColName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAlias As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColCaption As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColServerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColType As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents ColReservedBy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColDescription As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
