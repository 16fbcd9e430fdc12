''' <summary>
''' Lists incoming mailed documents from the EmailManager's table in a grid, lets the user filter
''' them by received date and processed state, and imports the selected files. The grid columns are
''' bound to the manager's column names, and a DataView sorts the rows newest first and carries the
''' combined row filter. The load button, a double-click and the context menu all clear the shared
''' logger and run importSelectedDocuments through a ProgressController. That method loads each file
''' with LoadFromExcelXML and marks it processed only on a clean load. Other context menu actions
''' mark rows processed, delete them, or open the files in the shell.
''' </summary>
Public Class LoadFromMailer
    ''' <summary>
    ''' Swaps the two arguments before comparing, so keys sort in descending order; with IDs 3, 7
    ''' and 5 the SortedList yields 7, 5, 3.
    ''' </summary>
    Private Class DescendingSorter : Implements IComparer
        Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
            Return New CaseInsensitiveComparer().Compare(y, x)
        End Function
    End Class


    ''' <summary>
    ''' Singleton logger that the import buttons clear before an import and show afterwards if
    ''' errors were recorded.
    ''' </summary>
    Private logger As SimpleLogger = Singleton(Of SimpleLogger).Instance
    Protected eManager As EmailManager


    Protected Sub New()
        ' This call is required by the designer.
        InitializeComponent()
    End Sub
    Sub New(ByVal eManager As EmailManager)

        MyBase.New()
        Me.InitializeComponent()
        Me.eManager = eManager


        ' Ties each grid column to the matching field name exposed by eManager, so the grid shows
        ' the right fields from IncomingDocs.
        ID.DataPropertyName = eManager.col_id
        ReceivedDate.DataPropertyName = eManager.col_receivedDate
        FullFileName.DataPropertyName = eManager.col_fullFileName
        SenderEMail.DataPropertyName = eManager.col_senderEmail
        SenderID.DataPropertyName = eManager.col_senderID
        SenderName.DataPropertyName = eManager.col_senderName
        Processed.DataPropertyName = eManager.col_processed
        DocumentsView.Table = eManager.IncomingDocs
        ' Runs only after eManager and the table are set, because the filter is built from
        ' eManager's column names and the current checkbox states.
        Me.applyRowFilter()
        Me.DocumentsView.Sort = eManager.col_receivedDate & " DESC"

    End Sub
    Private Sub LoadFromTES_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Clears the row the grid selects by default, so an import never acts on a row the user
        ' did not pick.
        DocumentsGridView.ClearSelection()
    End Sub
    Private Sub Cancel_Click(sender As Object, e As EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

    Private Sub importSelectedDocuments(ByVal worker As ProgressController.ProgressReporter, ByVal args() As Object)
        Try
            ' Keyed by row ID with the descending sorter, so documents load from the highest ID
            ' down; a repeated ID would make Add throw, and the outer Catch would handle it.
            Dim Documents As New SortedList(New DescendingSorter)

            For Each r As DataGridViewRow In DocumentsGridView.SelectedRows
                Dim dataRowView As DataRowView = DirectCast(r.DataBoundItem, DataRowView)
                Dim FileName As String = dataRowView.Row.Item(eManager.col_fullFileName).ToString
                Dim ID As Integer = dataRowView.Row.Item(eManager.col_id)
                Documents.Add(ID, FileName)
            Next

            Dim loadIndex = 0
            Dim loadCount = Documents.Count
            Dim progress = 0

            For Each Document As DictionaryEntry In Documents
                loadIndex += 1
                ' Progress is reported before each document loads, so it shows the share already
                ' finished; with 4 documents the reports read 0, 25, 50, 75 and then 100.
                worker.ReportProgress(progress, String.Format(My.Resources.strings.Excel_ImportingDoc, loadIndex, Documents.Count))
                Dim loader As New LoadFromExcelXML
                loader.TryLoad(Document.Value, False, "")
                ' Only a load with no errors that the user did not cancel marks the row processed,
                ' so failed documents stay in the unprocessed list.
                If Not loader.LoadedWithErrors And loader.DialogResult <> Windows.Forms.DialogResult.Cancel Then
                    eManager.SetProcessed(Document.Key)
                End If
                ' The division is floating point and is rounded into the Integer inferred from
                ' progress; for 3 documents, 1/3*100 becomes 33 and 2/3*100 becomes 67.
                progress = loadIndex / loadCount * 100
            Next
            worker.ReportProgress(100, My.Resources.strings.Common_Finished)
        Catch ex As Exception
            ' An exception stops the remaining documents, but documents already marked processed
            ' keep that state.
            ShowExtError("", ex.ToString)
        End Try

    End Sub


    Private Sub Load_Click(sender As Object, e As EventArgs) Handles BtnLoad.Click
        Try
            logger.ClearLog()
            ' Each import starts from an empty log, so only errors from this run cause the log
            ' window to appear.
            Dim pc = New ProgressController(AddressOf importSelectedDocuments, My.Resources.strings.Excel_ImportingDocsFromMail, New Object() {})
            pc.DoWork(False)

            If logger.HasErrors Then
                logger.Show()
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' A double-click imports the whole current selection, not only the clicked row.
    ''' </summary>
    Private Sub DocumentsGridView_CellDoubleClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DocumentsGridView.CellDoubleClick
        Try
            logger.ClearLog()
            Dim pc = New ProgressController(AddressOf importSelectedDocuments, My.Resources.strings.Excel_ImportingDocsFromMail, New Object() {})
            pc.DoWork(False)


            If logger.HasErrors Then
                logger.Show()
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try

    End Sub

    ''' <summary>
    ''' A right-click on an unselected row narrows the selection to that row, while a right-click
    ''' inside an existing multi-row selection keeps it, so the menu acts on the rows the user
    ''' expects.
    ''' </summary>
    Private Sub DocumentsGridView_MouseDown(ByVal sender As System.Windows.Forms.DataGridView, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DocumentsGridView.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hti As Windows.Forms.DataGridView.HitTestInfo = sender.HitTest(e.X, e.Y)
            If hti.Type = Windows.Forms.DataGridViewHitTestType.Cell Then
                If Not DocumentsGridView.Rows(hti.RowIndex).Selected Then
                    DocumentsGridView.ClearSelection()
                    DocumentsGridView.Rows(hti.RowIndex).Selected = True
                End If
                ' MousePosition is in screen coordinates, which is why the menu is shown at it
                ' rather than at e.X and e.Y.
                ContextMenuStrip1.Show(MousePosition.X, MousePosition.Y)
            End If
        End If
    End Sub


    Private Sub ProcessToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ProcessToolStripMenuItem.Click
        For Each r As DataGridViewRow In DocumentsGridView.SelectedRows
            Dim dataRowView As DataRowView = DirectCast(r.DataBoundItem, DataRowView)
            Dim ID As Integer = dataRowView.Row.Item(eManager.col_id)
            eManager.SetProcessed(ID)
        Next
    End Sub

    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DeleteToolStripMenuItem.Click
        For Each r As DataGridViewRow In DocumentsGridView.SelectedRows
            Dim dataRowView As DataRowView = DirectCast(r.DataBoundItem, DataRowView)
            Dim FileName As String = dataRowView.Row.Item(eManager.col_fullFileName).ToString
            Dim ID As Integer = dataRowView.Row.Item(eManager.col_id)
            eManager.Delete(ID)
        Next
    End Sub

    Private Sub LoadToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LoadToolStripMenuItem.Click
        Try
            logger.ClearLog()
            Dim pc = New ProgressController(AddressOf importSelectedDocuments, My.Resources.strings.Excel_ImportingDocsFromMail, New Object() {})
            pc.DoWork(False)
            If logger.HasErrors Then
                logger.Show()
            End If
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try

    End Sub

    Private Sub showProcessed_CheckedChanged(sender As CheckBox, e As EventArgs) Handles showProcessed.CheckedChanged
        Me.applyRowFilter()
    End Sub

    Private Sub dateFilter_CheckedChanged(sender As CheckBox, e As EventArgs) Handles dateFilter.CheckedChanged
        ' The date pickers and labels are enabled only while the date filter is on, matching when
        ' applyRowFilter uses them.
        periodStart.Enabled = sender.Checked
        periodEnd.Enabled = sender.Checked
        toLabel.Enabled = sender.Checked
        fromLabel.Enabled = sender.Checked
        Me.applyRowFilter()
    End Sub

    Private Sub periodStart_ValueChanged(sender As Object, e As EventArgs) Handles periodStart.ValueChanged
        applyRowFilter()
    End Sub

    Private Sub periodEnd_ValueChanged(sender As Object, e As EventArgs) Handles periodEnd.ValueChanged
        applyRowFilter()
    End Sub

    Private Sub applyRowFilter()
        Dim RowFilters As New List(Of String)
        Dim Filter As String = ""

        If dateFilter.Checked Then
            ' The start day is inclusive and the end bound is the day after periodEnd, exclusive,
            ' so records from any time on the end day still match; the dates are turned into text
            ' with the current culture's format.
            RowFilters.Add(eManager.col_receivedDate & ">='" & periodStart.Value.Date & "' And " & eManager.col_receivedDate & "<'" & periodEnd.Value.Date.AddDays(1) & "'")
        End If
        If Not showProcessed.Checked Then
            ' False concatenates as the text False, so this keeps only rows whose processed value
            ' compares equal to it.
            RowFilters.Add(eManager.col_processed & "='" & False & "'")
        End If
        ' The parts are joined with And, and with neither option active the filter stays empty, so
        ' every row is shown.
        For Each RowFilter As String In RowFilters
            If Filter.Length > 0 Then
                Filter += " And "
            End If
            Filter += RowFilter
        Next
        Me.DocumentsView.RowFilter = Filter
        ' Clears the selection after refiltering so that no selected row is hidden by the new
        ' filter.
        DocumentsGridView.ClearSelection()
    End Sub

    ''' <summary>
    ''' Opens each selected file with its associated program through the shell; a file that fails to
    ''' open shows its error, and the loop continues with the next one.
    ''' </summary>
    Private Sub ExecuteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToExcelToolStripMenuItem.Click
        For Each r As DataGridViewRow In DocumentsGridView.SelectedRows
            Dim dataRowView As DataRowView = DirectCast(r.DataBoundItem, DataRowView)
            Dim FileName As String = dataRowView.Row.Item(eManager.col_fullFileName)
            Try
                Dim psi As New ProcessStartInfo(FileName)
                psi.UseShellExecute = True
                Process.Start(psi)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Next
    End Sub

    Private Sub DocumentsGridView_CellFormatting(sender As Object, e As DataGridViewCellFormattingEventArgs) Handles DocumentsGridView.CellFormatting
        ' Shows Boolean cells such as the processed flag as localized Yes or No text instead of a
        ' checkbox value.
        If e.Value IsNot Nothing And TypeOf e.Value Is Boolean Then
            Select Case e.Value
                Case = True
                    e.Value = My.Resources.strings.Common_Yes
                Case = False
                    e.Value = My.Resources.strings.Common_No
            End Select
        End If


    End Sub

    Private Sub SelectAll_Click(sender As Object, e As EventArgs) Handles SelectAll.Click
        DocumentsGridView.SelectAll()
    End Sub
End Class
