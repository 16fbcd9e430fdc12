<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SyncFolderResultForm
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SyncFolderResultForm))
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.SyncFolderResults_DataGridView = New System.Windows.Forms.DataGridView()
        Me.AddressColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SubjColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FilenameColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PathColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StatusColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.SyncFolderResults_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MessageLabel
        '
        resources.ApplyResources(Me.MessageLabel, "MessageLabel")
        Me.MessageLabel.Name = "MessageLabel"
        '
        'SyncFolderResults_DataGridView
        '
        resources.ApplyResources(Me.SyncFolderResults_DataGridView, "SyncFolderResults_DataGridView")
        Me.SyncFolderResults_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SyncFolderResults_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AddressColumn, Me.SubjColumn, Me.FilenameColumn, Me.PathColumn, Me.StatusColumn})
        Me.SyncFolderResults_DataGridView.Name = "SyncFolderResults_DataGridView"
        Me.SyncFolderResults_DataGridView.RowTemplate.Height = 24
        '
        'AddressColumn
        '
        resources.ApplyResources(Me.AddressColumn, "AddressColumn")
        Me.AddressColumn.Name = "AddressColumn"
        '
        'SubjColumn
        '
        resources.ApplyResources(Me.SubjColumn, "SubjColumn")
        Me.SubjColumn.Name = "SubjColumn"
        '
        'FilenameColumn
        '
        resources.ApplyResources(Me.FilenameColumn, "FilenameColumn")
        Me.FilenameColumn.Name = "FilenameColumn"
        '
        'PathColumn
        '
        resources.ApplyResources(Me.PathColumn, "PathColumn")
        Me.PathColumn.Name = "PathColumn"
        '
        'StatusColumn
        '
        resources.ApplyResources(Me.StatusColumn, "StatusColumn")
        Me.StatusColumn.Name = "StatusColumn"
        '
        'Button1
        '
        resources.ApplyResources(Me.Button1, "Button1")
        Me.Button1.Name = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'SyncFolderResultForm
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SyncFolderResults_DataGridView)
        Me.Controls.Add(Me.MessageLabel)
        Me.Name = "SyncFolderResultForm"
        CType(Me.SyncFolderResults_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MessageLabel As Label
    Friend WithEvents SyncFolderResults_DataGridView As DataGridView
    Friend WithEvents Button1 As Button
    Friend WithEvents AddressColumn As DataGridViewTextBoxColumn
    Friend WithEvents SubjColumn As DataGridViewTextBoxColumn
    Friend WithEvents FilenameColumn As DataGridViewTextBoxColumn
    Friend WithEvents PathColumn As DataGridViewTextBoxColumn
    Friend WithEvents StatusColumn As DataGridViewTextBoxColumn
End Class
