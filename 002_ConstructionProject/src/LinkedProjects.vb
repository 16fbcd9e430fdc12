' Dialog for editing the list of tracked project files held in the tracking manager's
' ProjectsTable, which is shown in a grid bound through projectsDataView. The constructor stores
' the manager and binds the table, so the handlers depend on it having run. Toolbar buttons add a
' chosen file as a new row or delete the selected rows, and each saves at once; closing the form
' saves again. Checkbox edits are committed immediately so the bound rows change as soon as a box
' is toggled.
Imports ConstructionProject.Exceptions
Public Class LinkedProjects
    Inherits Form
    Private Sub OK_Button_Click(sender As Object, e As EventArgs)
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    ''' <summary>
    ''' Shared logger instance; stop-tracking clears it first, so HasErrors reflects only that
    ''' deletion and save.
    ''' </summary>
    Dim logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
    Sub New(client As SkyDriveIntegration.IDocServiceManager, trackingManager As SkyDriveIntegration.DocumentTrackingManager)

        ' Этот вызов является обязательным для конструктора.
        Me.InitializeComponent()


        serviceClient = client
        docMgr = trackingManager
        ' Binding the view to the manager's own table means grid edits change the rows that
        ' docMgr.Save writes.
        projectsDataView.Table = docMgr.ProjectsTable
    End Sub

    Dim docMgr As SkyDriveIntegration.DocumentTrackingManager
    Dim serviceClient As SkyDriveIntegration.IDocServiceManager

    Private Sub LinkedProjects_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Saves on every close, Cancel included, so checkbox changes already committed to the
        ' table are kept whatever the DialogResult.
        docMgr.Save()
    End Sub

    Private Sub LinkedProjects_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub tsb_Cancel_Click(sender As Object, e As EventArgs) Handles tsb_Cancel.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub tsb_StopTracking_Click(sender As Object, e As EventArgs) Handles tsb_StopTracking.Click
        Try
            logger.ClearLog()
            Dim no As Integer = projectsGridView.SelectedRows.Count
            For Each row As DataGridViewRow In projectsGridView.SelectedRows
                ' Deleting through the bound DataRowView acts on the row in docMgr's table, and
                ' the Save after the loop persists the removals.
                CType(row.DataBoundItem, System.Data.DataRowView).Delete()
            Next
            docMgr.Save()
            If logger.HasErrors Then
                logger.Show()
            End If
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub tsb_AddProject_Click(sender As Object, e As EventArgs) Handles tsb_AddProject.Click
        Dim dlg = New OpenFileDialog
        dlg.Filter = My.Resources.strings.FileMPP
        dlg.InitialDirectory = SM.ProjPortfolioFolder
        If dlg.ShowDialog = DialogResult.OK Then
            Dim row = docMgr.ProjectsTable.NewRow
            ' A new entry stores the path from GetRelativePath and starts with synchronization
            ' enabled.
            row.Item("Name") = PPInterop.GetRelativePath(dlg.FileName)
            row.Item("EnableSynch") = True
            docMgr.ProjectsTable.Rows.Add(row)
            docMgr.Save()
        End If
    End Sub

    Private Sub projectsGridView_CurrentCellDirtyStateChanged(sender As Object, e As EventArgs) Handles projectsGridView.CurrentCellDirtyStateChanged
        ' Only checkbox columns are committed on the dirty-state change, so a toggle reaches the
        ' bound row at once while text cells keep normal editing.
        If TypeOf projectsGridView.Columns(projectsGridView.CurrentCell.ColumnIndex) Is DataGridViewCheckBoxColumn AndAlso projectsGridView.IsCurrentCellDirty Then
            projectsGridView.CommitEdit(DataGridViewDataErrorContexts.Commit)
        End If
    End Sub
End Class
