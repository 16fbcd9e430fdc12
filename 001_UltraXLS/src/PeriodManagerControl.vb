Imports System.ComponentModel

Public Class PeriodManagerControl
    ''' <summary>
    ''' Working list bound to the grid; bulk creation, row deletion and grid edits all change it,
    ''' Save writes it back as a whole, and Init replaces it with a fresh load.
    ''' </summary>
    Private _periodList As New BindingList(Of XlsPeriod)

    ''' <summary>
    ''' Reloads the periods and moves the start picker to the day after the latest end date, so a
    ''' new batch follows on; e.g. latest end 31 March gives a start of 1 April.
    ''' </summary>
    Public Sub Init()
        Try
            _periodList = XlsPeriod.GetList()
            dgvPeriod.DataSource = _periodList
            If (_periodList.Count > 0) Then
                Dim _date As Date = _periodList.Max(Function(q) q.DateEnd)
                ' Nothing for a Date is its default value, so the picker is only moved when some
                ' end date is later than that default.
                If (_date > Nothing) Then dtpPeriodStart.Value = _date.AddDays(1)
            End If
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    Private Sub bCreateBulk_Click(sender As Object, e As EventArgs) Handles bCreateBulk.Click
        Try
            ' Builds back-to-back periods of nudPeriodDuration days each; with start 1 Jan and
            ' duration 7, period 1 spans 1–7 Jan and period 2 spans 8–14 Jan.
            For i As Integer = 1 To Convert.ToInt32(nudPeriodCount.Value)
                Dim period As New XlsPeriod
                period.LabelPeriod = String.Format("{0}{1}{2}", tbPeriodPrefix.Text, nudFirstPeriodId.Value, tbPeriodSuffix.Text)
                period.DateStart = dtpPeriodStart.Value.Date.AddDays(nudPeriodDuration.Value * (i - 1))
                ' The minus one makes DateEnd inclusive, the last day before the next period's
                ' start.
                period.DateEnd = dtpPeriodStart.Value.Date.AddDays((nudPeriodDuration.Value * i) - 1)
                _periodList.Add(period)
                ' Numbering stays advanced after the click, so a further batch continues the label
                ' sequence.
                nudFirstPeriodId.Value += 1
            Next
            dgvPeriod.DataSource = _periodList
            ' With 2 periods of 7 days from 1 Jan, the picker moves to 15 Jan for the next batch.
            dtpPeriodStart.Value = dtpPeriodStart.Value.Date.AddDays(nudPeriodDuration.Value * nudPeriodCount.Value)
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    Private Sub tsbSave_Click(sender As Object, e As EventArgs) Handles tsbSave.Click
        Try
            Dim strCheckErrors As String = String.Empty
            ' Adjacency is checked in date order, while the duplicate checks below scan the
            ' unsorted list.
            Dim listPeriod = _periodList.OrderBy(Function(q) q.DateStart)
            'Проверяем на пересечения и промежутки
            For i As Integer = 0 To listPeriod.Count - 1
                Dim currentPeriod = listPeriod(i)
                'Проверяем метки перида на уникальность
                If _periodList.Where(Function(q) q.LabelPeriod = currentPeriod.LabelPeriod).Count > 1 Then
                    strCheckErrors += String.Format("Метка периода '{0}' повторяется.{1}", currentPeriod.LabelPeriod, vbCrLf)
                End If
                'Проверяем даты периода на уникальность
                If _periodList.Where(Function(q) q.DateStart = currentPeriod.DateStart And q.DateEnd = currentPeriod.DateEnd).Count > 1 Then
                    strCheckErrors += String.Format("Диапазон периода '{0}' повторяется.{1}", currentPeriod.LabelPeriod, vbCrLf)
                End If
                'Проверяем следующую дату периода
                If (i < listPeriod.Count - 1) Then
                    ' A difference of 1 means the next period starts the day after this one ends.
                    ' Gaps and overlaps are both reported here.
                    If CInt(DateDiff("d", currentPeriod.DateEnd, listPeriod(i + 1).DateStart)) <> 1 Then
                        ' For example, an end of 7 Jan followed by a start of 9 Jan gives 2, and a
                        ' start of 7 Jan gives 0.
                        strCheckErrors += String.Format("Интервал между периодами '{0}' и '{1}' должен быть равен нулю.{2}",
                                                    currentPeriod.LabelPeriod, listPeriod(i + 1).LabelPeriod, vbCrLf)
                    End If
                End If
            Next
            'Если не прошли проверку, то возвращаем ошибки
            If strCheckErrors.Length > 0 Then
                ' All problems are shown together and nothing is saved.
                MessageBox.Show(strCheckErrors, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            XlsPeriod.Save(_periodList)
            ' Reloading makes the grid show the stored state after saving.
            Init()
        Catch ex As Exception
            ErrorMessage.Show(ex)
        End Try
    End Sub

    Private Sub dgvPeriod_Click(sender As Object, e As EventArgs) Handles dgvPeriod.Click
        If (dgvPeriod.CurrentCell IsNot Nothing) AndAlso (dgvPeriod.CurrentCell.ColumnIndex = colDel.Index) Then
            ' Takes the period bound to the clicked row, so periods sharing Id and label are told apart.
            Dim period As XlsPeriod = CType(dgvPeriod.CurrentRow.DataBoundItem, XlsPeriod)
            ' Removal only touches the working list; it is stored on Save, and Cancel restores it.
            _periodList.Remove(period)
            dgvPeriod.DataSource = _periodList
        End If
    End Sub

    Private Sub tsbCancel_Click(sender As Object, e As EventArgs) Handles tsbCancel.Click
        Init()
    End Sub
End Class
