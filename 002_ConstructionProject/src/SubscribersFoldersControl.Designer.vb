<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SubscribersFoldersControl
	Inherits BaseSettingsControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SubscribersFoldersControl))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Button_AddSyncFolder = New System.Windows.Forms.Button()
        Me.SubscriptionFoldersDataGridView = New System.Windows.Forms.DataGridView()
        Me.FolderName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Owner = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Subscribers = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BySubj = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SyncFolderBrowserDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.SubscriptionFoldersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        resources.ApplyResources(Me.TableLayoutPanel1, "TableLayoutPanel1")
        Me.TableLayoutPanel1.Controls.Add(Me.Button_AddSyncFolder, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.SubscriptionFoldersDataGridView, 0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        '
        'Button_AddSyncFolder
        '
        resources.ApplyResources(Me.Button_AddSyncFolder, "Button_AddSyncFolder")
        Me.Button_AddSyncFolder.Name = "Button_AddSyncFolder"
        Me.Button_AddSyncFolder.UseVisualStyleBackColor = True
        '
        'SubscriptionFoldersDataGridView
        '
        Me.SubscriptionFoldersDataGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.SubscriptionFoldersDataGridView.BackgroundColor = System.Drawing.SystemColors.Control
        Me.SubscriptionFoldersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SubscriptionFoldersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FolderName, Me.Owner, Me.Subscribers, Me.BySubj, Me.Priority})
        resources.ApplyResources(Me.SubscriptionFoldersDataGridView, "SubscriptionFoldersDataGridView")
        Me.SubscriptionFoldersDataGridView.Name = "SubscriptionFoldersDataGridView"
        Me.SubscriptionFoldersDataGridView.RowTemplate.Height = 24
        '
        'FolderName
        '
        resources.ApplyResources(Me.FolderName, "FolderName")
        Me.FolderName.Name = "FolderName"
        '
        'Owner
        '
        resources.ApplyResources(Me.Owner, "Owner")
        Me.Owner.Name = "Owner"
        '
        'Subscribers
        '
        resources.ApplyResources(Me.Subscribers, "Subscribers")
        Me.Subscribers.Name = "Subscribers"
        '
        'BySubj
        '
        resources.ApplyResources(Me.BySubj, "BySubj")
        Me.BySubj.Name = "BySubj"
        Me.BySubj.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.BySubj.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Priority
        '
        resources.ApplyResources(Me.Priority, "Priority")
        Me.Priority.Name = "Priority"
        '
        'SubscribersFoldersControl
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "SubscribersFoldersControl"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.SubscriptionFoldersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents SubscriptionFoldersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents FolderName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Owner As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Subscribers As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BySubj As DataGridViewCheckBoxColumn
    Friend WithEvents Priority As DataGridViewTextBoxColumn
    Friend WithEvents Button_AddSyncFolder As Button
    Friend WithEvents SyncFolderBrowserDialog As FolderBrowserDialog
End Class
