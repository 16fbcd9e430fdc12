''' <summary>
''' Shows the outcome of a sync run in a modal dialog. ShowResults sets the window title and a green
''' or red summary line, choosing the send or receive wording from aProcess and from Success. The
''' address column is headed "to" for sends and "from" for receives. If aProcess matches neither
''' case, the title, label and header keep their designer values. Each ProcessedFileEntry then adds
''' one grid row with its sender, subject, file name, path and status, appended after any existing
''' rows. ShowDialog blocks until the user closes the form, which Button1 does.
''' </summary>
Public Class SyncFolderResultForm
    Public Sub ShowResults(ByVal aProcess As SyncFolderProcessEnum, Success As Boolean, ByVal ProcessedFiles As List(Of ProcessedFileEntry))

        Select Case aProcess
            Case SyncFolderProcessEnum.Sent
                Text = My.Resources.strings.SYNCFOLDERS_SEND_RESULTS_TITLE
                If Success Then
                    MessageLabel.ForeColor = Color.Green
                    MessageLabel.Text = My.Resources.strings.SYNCFOLDERS_SEND_SUCCESS
                Else
                    MessageLabel.ForeColor = Color.Red
                    MessageLabel.Text = My.Resources.strings.SYNCFOLDERS_SEND_ERRORS
                End If
                AddressColumn.HeaderText = My.Resources.strings.SYNCFOLDERS_TO
            Case SyncFolderProcessEnum.Recieved
                Text = My.Resources.strings.SYNCFOLDERS_RECIEVE_RESULTS_TITLE
                If Success Then
                    MessageLabel.ForeColor = Color.Green
                    MessageLabel.Text = My.Resources.strings.SYNCFOLDERS_RECIEVE_SUCCESS
                Else
                    MessageLabel.ForeColor = Color.Red
                    MessageLabel.Text = My.Resources.strings.SYNCFOLDERS_RECIEVE_ERRORS
                End If
                AddressColumn.HeaderText = My.Resources.strings.SYNCFOLDERS_FROM
        End Select

        Dim row_index As Integer
        For Each pf As ProcessedFileEntry In ProcessedFiles
            row_index = SyncFolderResults_DataGridView.Rows.Add()
            SyncFolderResults_DataGridView.Rows(row_index).Cells(AddressColumn.Name).Value = pf.SenderEmail
            SyncFolderResults_DataGridView.Rows(row_index).Cells(SubjColumn.Name).Value = pf.Subj
            SyncFolderResults_DataGridView.Rows(row_index).Cells(FilenameColumn.Name).Value = pf.Filename
            SyncFolderResults_DataGridView.Rows(row_index).Cells(PathColumn.Name).Value = pf.Path
            SyncFolderResults_DataGridView.Rows(row_index).Cells(StatusColumn.Name).Value = pf.StatusMsg
        Next
        ShowDialog()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
