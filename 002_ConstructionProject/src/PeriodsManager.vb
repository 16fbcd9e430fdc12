''' <summary>
''' Lets the user edit a table of dated periods and save or cancel the edits, working directly on
''' the "Periods" table of the DataSet passed to the constructor. Rows come from a bulk generator,
''' from context-menu inserts before or after selected rows, and from deletes. Saving runs
''' validatePeriods first and commits with AcceptChanges only if no exception is thrown. Cancel,
''' Escape and closing the form all call RejectChanges, which after a successful save has nothing
''' left to undo. Bulk settings are checked field by field so that every bad entry is reported in
''' one message.
''' </summary>
Public Class PeriodsManager
    Private periodsTable As New DataTable("Periods")
    Private periodsSet As New DataSet("Periods")
    Public Sub New(ByVal bulkOfPeriodsSet As DataSet)
        ' Вызов инициализатора компонента
        InitializeComponent()
        ' The table is the caller's own object, not a copy, so every edit here is seen by the
        ' caller's DataSet.
        periodsTable = bulkOfPeriodsSet.Tables("Periods")
        periodsSet = bulkOfPeriodsSet
        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        initDataGridView()
        ' Must run after periodsTable is assigned, since it scans the existing rows.
        setPeriodStartDate()
        firstPeriodIdBox.Text = "1"

    End Sub

    Private Sub setPeriodStartDate()
        ' An unset Date is DateTime.MinValue, so any real end date beats it, and an empty table
        ' leaves the start box unchanged.
        Dim maxEndDate As Date = Nothing
        For Each row As DataRow In periodsTable.Rows
            ' Only the date part is kept, so a time of day cannot shift the suggested start.
            Dim endDate As Date = (CDate(row("EndDate"))).Date
            If endDate > maxEndDate Then
                maxEndDate = endDate
            End If
        Next
        If maxEndDate > Nothing Then
            periodStartBox.Value = maxEndDate.AddDays(1)
        End If
    End Sub
    Private Sub initDataGridView()
        Me.periodsView.Table = Me.periodsTable
        ' Sorting by StartDate keeps the grid in date order whatever position rows hold in the
        ' table.
        periodsView.Sort = "StartDate"
    
        PeriodLabel.DataPropertyName = "PeriodLabel"
        StartDate.DataPropertyName = "StartDate"
        EndDate.DataPropertyName = "EndDate"
        Clsd.DataPropertyName = "Closed"
    End Sub
    Private Sub createPeriodBulk()
        ' Throws IncorrectBulkSettingsException before any row is added, so a bad field leaves the
        ' table untouched.
        validateBulkSettings()
        Dim periodsCount As Integer = CInt(periodCountBox.Text)
        Dim firstPeriodStartDate As Date = CDate(periodStartBox.Text)
        Dim periodDuration As Integer = CInt(periodDurationBox.Text)
        Dim prefix As String = periodPrefixBox.Text
        Dim firstId As Integer = CInt(firstPeriodIdBox.Text)
        Dim suffix As String = periodSuffixBox.Text

        Dim periodId As String = ""
        Dim periodStartDate As Date = firstPeriodStartDate
        Dim currentId As Integer = firstId
        ' Example: start 1 Jan, duration 7, count 2, prefix "P", first id 1 gives P1 for 1–7 Jan
        ' and P2 for 8–14 Jan. Each period begins the day after the previous one ends.
        For i As Integer = 1 To periodsCount
            periodId = prefix & currentId.ToString & suffix
            ' Duration counts both ends, so a duration of 7 adds 6 days to the start.
            Dim periodEndDate As Date = periodStartDate.AddDays(periodDuration - 1)
            Dim row As DataRow = periodsTable.NewRow
            row("Guid") = Guid.NewGuid
            row("PeriodLabel") = periodId
            row("StartDate") = periodStartDate
            row("EndDate") = periodEndDate
            row("Closed") = PeriodStatus.open
            periodsTable.Rows.Add(row)
            periodStartDate = periodEndDate.AddDays(1)
            currentId += 1
        Next
        ' The boxes are moved on to the next free start date and id (15 Jan and 3 in the example),
        ' so a second click continues the sequence.
        periodStartBox.Text = periodStartDate
        firstPeriodIdBox.Text = currentId
    End Sub

    Private Sub acceptChanges()
        validatePeriods()
        periodsTable.AcceptChanges()
    End Sub

    Private Sub rejectChanges()
        periodsTable.RejectChanges()
    End Sub

    Private Sub validateBulkSettings()
        Dim errorList As String = ""
        Try
            ' An empty box is rejected explicitly, and a failed CInt or CDate also lands in the
            ' Catch.
            If periodCountBox.Text = "" Then Throw New Exception
            Dim periodsCount As Integer = CInt(periodCountBox.Text)
        Catch ex As Exception
            If errorList <> "" Then errorList &= vbCrLf
            errorList &= """" & My.Resources.strings.Periods_periodCountBox & """"
        End Try
        Try
            If periodDurationBox.Text = "" Then Throw New Exception
            Dim periodDuration As Integer = CInt(periodDurationBox.Text)
        Catch ex As Exception
            If errorList <> "" Then errorList &= vbCrLf
            errorList &= """" & My.Resources.strings.Periods_periodDurationBox & """"
        End Try
        Try
            If periodStartBox.Text = "" Then Throw New Exception
            Dim periodStart As Date = CDate(periodStartBox.Text)
        Catch ex As Exception
            If errorList <> "" Then errorList &= vbCrLf
            errorList &= """" & My.Resources.strings.Periods_periodStartBox & """"
        End Try
        Try
            If firstPeriodIdBox.Text = "" Then Throw New Exception
            Dim firstId As Integer = CInt(firstPeriodIdBox.Text)
        Catch ex As Exception
            If errorList <> "" Then errorList &= vbCrLf
            errorList &= """" & My.Resources.strings.Periods_firstPeriodIdBox & """"
        End Try
        ' The fields are all checked before this point, so the message lists every invalid field,
        ' not just the first.
        If errorList <> "" Then
            Throw (New IncorrectBulkSettingsException(errorList))
        End If

    End Sub
    Private Class IncorrectBulkSettingsException
        Inherits Exception
        Public Sub New(ByVal settingsList As String)
            ' The message is the resource header followed by the quoted field names, one per line.
            MyBase.New(My.Resources.Exceptions.Periods_IncorrectBulkSettingsException & vbCrLf & settingsList)
        End Sub
    End Class

    Private Sub validatePeriods()
        ' The view's sort is changed for the scan and put back before any exception is thrown, so
        ' the grid keeps the user's ordering even when validation fails.
        Dim savedState As String = periodsView.Sort
        periodsView.Sort = "StartDate"
        ' ToTable gives a snapshot in StartDate order, so the inner loop sees later periods in
        ' date order.
        Dim sortedTable As DataTable = periodsView.ToTable
        Dim overlappingPeriodsList As String = ""
        Dim nonUniquePeriodLabelsList As New List(Of String)
        Dim currentOverlappingPeriodsList As New List(Of String)
        Dim periodGapWarningList As New Dictionary(Of String, String)


        For rowIndex As Integer = 0 To sortedTable.Rows.Count - 1
            Dim row1 As DataRow = sortedTable.Rows(rowIndex)
            If row1.RowState = DataRowState.Deleted Then
                Continue For
            End If
            Dim periodLabel As String = row1("PeriodLabel")
            Dim startDate As Date = row1("StartDate")
            Dim finishDate As Date = row1("EndDate")
            Dim firstPeriodAnalyzed As Boolean = False
            ' Each row is compared only with rows after it, so each pair is checked once.
            For i As Integer = rowIndex + 1 To sortedTable.Rows.Count - 1
                Dim row2 As DataRow = sortedTable.Rows(i)
                If row2.RowState = DataRowState.Deleted Then
                    Continue For
                End If

                Dim periodLabel2 As String = row2("PeriodLabel")
                Dim startDate2 As Date = row2("StartDate")
                Dim finishDate2 As Date = row2("EndDate")
                ' Labels are compared ignoring case, so "p1" and "P1" count as duplicates.
                If periodLabel.ToUpper = periodLabel2.ToUpper And (Not nonUniquePeriodLabelsList.Contains(periodLabel)) Then
                    nonUniquePeriodLabelsList.Add(periodLabel)
                End If
                ' Both ranges include their end days, so periods that share even one day overlap.
                ' For example, 1–7 Jan and 7–14 Jan overlap, while 1–7 Jan and 8–14 Jan do not.
                If finishDate >= startDate2 And finishDate2 >= startDate Then
                    currentOverlappingPeriodsList.Add(periodLabel2)
                End If
                ' The gap test only looks at the first later row that is not deleted, which is the
                ' next period by start date.
                If Not firstPeriodAnalyzed Then
                    ' A difference of more than one day means at least one uncovered day. For
                    ' example, an end on 7 Jan followed by a start on 9 Jan gives 2, which is a
                    ' gap.
                    If CInt(DateDiff(DateInterval.Day, finishDate, startDate2)) > 1 Then
                        periodGapWarningList(periodLabel) = periodLabel2
                    End If
                    firstPeriodAnalyzed = True
                End If
            Next

            ' Each overlap adds one line: the earlier label followed by the labels of the later
            ' periods it overlaps.
            If currentOverlappingPeriodsList.Count > 0 Then
                If overlappingPeriodsList <> "" Then overlappingPeriodsList &= vbCrLf
                overlappingPeriodsList &= periodLabel
                For Each overlappingLabel As String In currentOverlappingPeriodsList
                    overlappingPeriodsList &= "," & overlappingLabel
                Next
                currentOverlappingPeriodsList.Clear()
            End If

        Next

        periodsView.Sort = savedState

        Dim nonUniquePeriodLabels As String = ""
        For Each periodLabel As String In nonUniquePeriodLabelsList
            If nonUniquePeriodLabels <> "" Then nonUniquePeriodLabels &= ","
            nonUniquePeriodLabels &= periodLabel
        Next
        ' Duplicate labels are reported before overlaps, so only one of the two errors shows at a
        ' time.
        If nonUniquePeriodLabels <> "" Then
            Throw (New NonUniquePeriodLablesException(nonUniquePeriodLabels))
        End If

        If overlappingPeriodsList <> "" Then
            Throw (New OverlappingPeriodsException(overlappingPeriodsList))
        End If

        Dim gapList As String = ""
        For Each pair As KeyValuePair(Of String, String) In periodGapWarningList
            If gapList <> "" Then gapList &= vbCrLf
            gapList &= pair.Key & ", " & pair.Value
        Next
        ' Gaps are only a warning. The method returns normally, so saving goes ahead after the
        ' message.
        If gapList <> "" Then
            MessageBox.Show(String.Format("{0}{1}{2}", My.Resources.Exceptions.Periods_PeriodGapsException, vbCrLf, gapList), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If

    End Sub

    <Serializable>
    Public Class OverlappingPeriodsException
        Inherits Exception
        Public Sub New(ByVal periodsList As String)
            ' Same format as the other validation errors: the resource header, a line break, then
            ' the list.
            MyBase.New(My.Resources.Exceptions.Periods_OverlappingPeriodsException & vbCrLf & periodsList)
        End Sub
    End Class

    Public Class NonUniquePeriodLablesException
        Inherits Exception
        Public Sub New(ByVal periodsList As String)
            MyBase.New(My.Resources.Exceptions.Periods_NonUniquePeriodLablesException & vbCrLf & periodsList)
        End Sub
    End Class

    Private Sub DocumentsGridView_MouseDown(sender As DataGridView, e As System.Windows.Forms.MouseEventArgs) Handles periodsGridView.MouseDown
        ' Right-clicking inside an existing selection keeps it, so the menu acts on all selected
        ' rows. Clicking outside it selects just the clicked row.
        If Not sender.IsCurrentCellInEditMode AndAlso e.Button = Windows.Forms.MouseButtons.Right Then
            Dim ht = sender.HitTest(e.X, e.Y)
            If ht.Type = DataGridViewHitTestType.Cell Or ht.Type = DataGridViewHitTestType.RowHeader Then
                If Not sender.Rows(ht.RowIndex).Selected Then
                    sender.ClearSelection()
                    sender.Rows(ht.RowIndex).Selected = True
                End If
                periodsContextMenu.Show(MousePosition.X, MousePosition.Y)
            End If
        End If
    End Sub
    Private Sub InsertBeforeContextMenuItem_Click(sender As Object, e As EventArgs) Handles InsertBeforeContextMenuItem.Click
        For Each selectedRow As DataGridViewRow In periodsGridView.SelectedRows
            Dim insertingRow As DataRow = DirectCast(selectedRow.DataBoundItem, DataRowView).Row
            Dim insertingRowIndex As Integer = periodsTable.Rows.IndexOf(insertingRow)
            Dim startDateValue As Date = insertingRow("StartDate")
            Dim endDateValue As Date = insertingRow("EndDate")
            ' DateDiff gives end minus start, so a 1–7 Jan period yields 6, and the new period
            ' gets the same length.
            Dim periodDuration As Integer = DateDiff(DateInterval.Day, startDateValue, endDateValue)
            Dim currentRow As DataRow = periodsTable.NewRow
            currentRow("Guid") = Guid.NewGuid
            Dim insertingPeriodFinish As Date = startDateValue.AddDays(-1)
            ' Example: before a period of 8–14 Jan, the new period ends 7 Jan and starts 6 days
            ' earlier, on 1 Jan.
            Dim insertingPeriodStart As Date = insertingPeriodFinish.AddDays(-periodDuration)
            currentRow("StartDate") = insertingPeriodStart
            currentRow("EndDate") = insertingPeriodFinish
            ' The label is built from the new dates and need not be unique, so validatePeriods may
            ' reject it on save.
            currentRow("PeriodLabel") = (String.Format(My.Resources.strings.Periods_insertedPeriodLabel, insertingPeriodStart.ToShortDateString, insertingPeriodFinish.ToShortDateString))
            currentRow("Closed") = PeriodStatus.open
            ' The table position only affects raw row order, because the grid shows rows sorted by
            ' StartDate.
            periodsTable.Rows.InsertAt(currentRow, insertingRowIndex)
        Next
    End Sub
    Private Sub InsertAfterContextMenuItem_Click(sender As Object, e As EventArgs) Handles InsertAfterContextMenuItem.Click
        For Each selectedRow As DataGridViewRow In periodsGridView.SelectedRows
            Dim insertingRow As DataRow = DirectCast(selectedRow.DataBoundItem, DataRowView).Row
            Dim insertingRowIndex As Integer = periodsTable.Rows.IndexOf(insertingRow)
            Dim StartDateValue As Date = insertingRow("StartDate")
            Dim EndDateValue As Date = insertingRow("EndDate")
            Dim periodDuration As Integer = DateDiff(DateInterval.Day, StartDateValue, EndDateValue)

            Dim currentRow As DataRow = periodsTable.NewRow
            currentRow("Guid") = Guid.NewGuid
            Dim insertingPeriodStart As Date = EndDateValue.AddDays(1)
            ' Example: after a period of 1–7 Jan, the new period starts 8 Jan and ends 14 Jan.
            Dim insertingPeriodFinish As Date = insertingPeriodStart.AddDays(periodDuration)
            currentRow("StartDate") = insertingPeriodStart
            currentRow("EndDate") = insertingPeriodFinish
            currentRow("PeriodLabel") = (String.Format(My.Resources.strings.Periods_insertedPeriodLabel, insertingPeriodStart.ToShortDateString, insertingPeriodFinish.ToShortDateString))
            currentRow("Closed") = PeriodStatus.open
            ' Inserted just after the source row, the mirror of the insert-before handler.
            periodsTable.Rows.InsertAt(currentRow, insertingRowIndex + 1)
        Next
    End Sub
    Private Sub DeleteContextMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteContextMenuItem.Click
        For Each selectedRow As DataGridViewRow In periodsGridView.SelectedRows
            Dim deletingRow As DataRow = DirectCast(selectedRow.DataBoundItem, DataRowView).Row
            ' A row added in this session is removed outright. Other rows are only marked deleted
            ' until AcceptChanges or RejectChanges.
            deletingRow.Delete()
        Next
    End Sub
    Private Sub save_Click(sender As System.Object, e As System.EventArgs) Handles saveBtn.Click
        Try
            Try
                ' If validation throws, the dialog stays open and the inner Catch shows the
                ' validation message. Nothing is committed.
                acceptChanges()
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message, My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End Try
        Catch ex As Exception
            ' Catches failures from the inner handler itself, such as showing the message box.
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub
    Private Sub cancel_Click(sender As System.Object, e As System.EventArgs) Handles cancelBtn.Click
        Try
            ' Reverts every add, delete and edit since the last AcceptChanges.
            rejectChanges()
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub createBulk_Click(sender As System.Object, e As System.EventArgs) Handles createBulkBtn.Click
        Try
            createPeriodBulk()
        Catch ex As Exception
            ' Shows the bulk-settings message, including the list of bad fields.
            MessageBox.Show(Me, ex.Message, "Error")
        End Try

    End Sub

    Private Sub PeriodsManager_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Runs on every close. After a save the table has already been accepted, so only unsaved
        ' edits are lost.
        periodsTable.RejectChanges()
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, _
ByVal keyData As Keys) As Boolean
        ' Escape is routed through the cancel button, so it discards changes just as a click
        ' would. Returning True stops further handling of the key.
        If keyData = Keys.Escape Then
            cancelBtn.PerformClick()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

End Class
