' Edits the list of synchronised folders as grid rows. LoadSettings parses the "SyncFolders" store
' entry, with one folder per line and semicolon-separated fields: name, owner, subscribers,
' by-subject flag and priority. SaveSettings writes the rows back in that same format and rebuilds
' SM.SyncFolders from them. The add button lets the user pick a folder under the exchange form
' root and stores its path relative to that root. Parsing errors go to the shared SimpleLogger,
' which is shown when it holds errors.
Imports System.Windows.Forms
Imports ixlemex.Misc

Public Class SubscribersFoldersControl
    Inherits BaseSettingsControl


    Public Overrides Sub LoadSettings()

        Try

            With Singleton(Of SimpleLogger).Instance

                Try
                    ' Splitting on both CRLF and LF accepts either line ending without leaving
                    ' stray carriage returns in the fields.
                    For Each ss In SM.settingsStoreManager.GetItem("SyncFolders").Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
                        ' Blank lines are skipped, including the empty piece after the final CRLF
                        ' that SaveSettings writes.
                        If ss.Trim = "" Then Continue For
                        ' A line with fewer than three fields throws when its cells are filled.
                        ' The inner catch then logs the error and stops reading any further lines,
                        ' but the row already added stays in the grid.
                        Dim folderItems() = ss.Split(";")
                        Dim rowIndex = SubscriptionFoldersDataGridView.Rows.Add()
                        Dim row = SubscriptionFoldersDataGridView.Rows(rowIndex)

                        row.Cells("FolderName").Value = folderItems(0)
                        row.Cells("Owner").Value = folderItems(1)
                        row.Cells("Subscribers").Value = folderItems(2)

                        ' полагаем что 4-й элемент строки явлется build_by_subj
                        Dim build_by_subj As Boolean
                        ' The fourth field is optional; if it is missing or unparsable, the flag
                        ' is False. For example, "Plans;own;subs;True;300" gives True and priority
                        ' "300".
                        If folderItems.Length > 3 Then
                            If Boolean.TryParse(folderItems(3), build_by_subj) = False Then build_by_subj = False
                        Else
                            build_by_subj = False
                        End If

                        row.Cells("BySubj").Value = build_by_subj

                        ' Priority is kept as the raw text from the line, with 500 used when the
                        ' field is absent.
                        If folderItems.Length > 4 Then
                            row.Cells("Priority").Value = folderItems(4)
                        Else
                            row.Cells("Priority").Value = 500
                        End If

                    Next

                Catch ex As Exception
                    .Log(New ErrorEntry(My.Resources.strings.RBN_Settings, String.Format("{0} {1}", My.Resources.messages.Settings_Load, ex.Message)), "SyncFolders")
                End Try

                If .HasErrors Then .Show()

            End With

            ' The flag is set even after a logged parsing error, because the inner catch swallows
            ' it.
            Me.IsSettingsLoaded = True

        Catch ex As Exception
            ShowErrorDialog(ex.ToString)
        End Try

    End Sub

    Public Overrides Sub SaveSettings()
        Try

            ' Without a SyncFolders collection, neither the collection nor the stored text is
            ' changed.
            If SM.SyncFolders Is Nothing Then Return

            Dim syncPaths = ""

            Dim folders As New List(Of SyncFolder)
            ' Указываем только для sync_forms пути
            For Each row As DataGridViewRow In SubscriptionFoldersDataGridView.Rows
                ' Rows with no folder name, such as the grid's empty new-entry row, are skipped.
                If row.Cells("FolderName").Value <> Nothing AndAlso row.Cells("FolderName").Value.ToString.Trim <> "" Then
                    syncPaths += $"{row.Cells("FolderName").Value};"
                    syncPaths += $"{row.Cells("Owner").Value};"
                    syncPaths += $"{row.Cells("Subscribers").Value};"
                    ' Interpolation turns the Boolean into "True" or "False", which the TryParse
                    ' in LoadSettings reads back.
                    syncPaths += $"{row.Cells("BySubj").Value};"
                    Dim priority As Integer
                    ' Unparsable priority text such as "abc" is reset to 500 in the grid too, so
                    ' the saved line and the SyncFolder agree.
                    If Integer.TryParse(row.Cells("Priority").Value, priority) = False Then
                        row.Cells("Priority").Value = 500
                        priority = row.Cells("Priority").Value
                    End If
                    syncPaths = syncPaths & row.Cells("Priority").Value & vbCrLf

                    ' CShort throws for priorities outside the Int16 range, such as 40000. The
                    ' catch then skips the clearing and saving below, leaving the old state.
                    folders.Add(
                        New SyncFolder(row.Cells("FolderName").Value,
                                       row.Cells("Owner").Value,
                                       row.Cells("Subscribers").Value,
                                       row.Cells("BySubj").Value,
                                       CShort(priority)
                        ))

                End If
            Next

            ' The collection is cleared and refilled only after every row has converted
            ' successfully.
            SM.SyncFolders.Clear()
            For Each folder In folders
                SM.SyncFolders.AddFolder(folder)
            Next

            SM.settingsStoreManager.SetItem("SyncFolders", syncPaths)

        Catch ex As Exception
            ShowErrorDialog(ex.ToString)
        End Try

    End Sub

    Private Sub Button_AddSyncFolder_Click(sender As Object, e As EventArgs) Handles Button_AddSyncFolder.Click

        ' The loop repeats the picker until a valid folder is added, the picker is cancelled, or
        ' the user chooses Cancel instead of Retry.
        Dim exchangeFormFolder = SM.LFExFormFolderPath
        Do
            ' Указываем директорию
            SyncFolderBrowserDialog.SelectedPath = exchangeFormFolder

            If SyncFolderBrowserDialog.ShowDialog = DialogResult.OK Then

                ' Separators are normalised to backslashes so the root comparison below matches.
                Dim selectedPath = SyncFolderBrowserDialog.SelectedPath.Replace(IO.Path.DirectorySeparatorChar, "\"c)

                If exchangeFormFolder = "" Then
                    MessageBox.Show(My.Resources.messages.SyncFolders_ExchangePath_not_specified, "", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return

                Else

                    ' The check is a case-sensitive substring test, not a prefix test. The root
                    ' text is then removed and edge backslashes are trimmed. For example, root
                    ' C:\Ex with selection C:\Ex\Site\A gives "Site\A".
                    If selectedPath.Contains(exchangeFormFolder.Replace(IO.Path.DirectorySeparatorChar, "\"c)) Then

                        selectedPath = selectedPath.Replace(exchangeFormFolder.Replace(IO.Path.DirectorySeparatorChar, "\"c), "")

                        If selectedPath.StartsWith("\") Then selectedPath = selectedPath.Substring(1, selectedPath.Length - 1)
                        If selectedPath.EndsWith("\") Then selectedPath = selectedPath.Substring(0, selectedPath.Length - 1)

                        ' The new row gets the same defaults LoadSettings uses, while owner and
                        ' subscribers are left empty.
                        Dim rowIndex = SubscriptionFoldersDataGridView.Rows.Add()
                        Dim rowNew = SubscriptionFoldersDataGridView.Rows(rowIndex)
                        rowNew.Cells("FolderName").Value = selectedPath
                        rowNew.Cells("BySubj").Value = False
                        rowNew.Cells("Priority").Value = 500

                        Exit Do

                    Else
                        If MessageBox.Show(Printf(My.Resources.messages.SyncFolder_should_be_under_root, exchangeFormFolder),
                                           "", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error) = DialogResult.Cancel Then Exit Do
                    End If
                End If

            Else
                Exit Do
            End If
        Loop

    End Sub


End Class
