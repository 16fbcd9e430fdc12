''' <summary>
''' Polls the queue once a second, at most 50 times, for the caller's jobs of one type that reached
''' Success since startTime, and reports whether exactly numJobs of them were found.
''' </summary>
Friend Class Helpers
    Public Shared Function WaitForQueue(jobType As SvcQueueSystem.QueueMsgType, numJobs As Integer, queueSystemClient As SvcQueueSystem.QueueSystemClient, startTime As DateTime) As Boolean
        ' Проверяем результат журнала очереди, ожидая JobState = Success

        Dim bSuccess As Boolean

        Dim qStatus As New SvcQueueSystem.QueueStatusDataSet

        Dim loopCtr As Integer = 0
        Dim jobTypeList As SvcQueueSystem.QueueMsgType() = New SvcQueueSystem.QueueMsgType() {jobType}
        Dim jobStateList As SvcQueueSystem.JobState() = New SvcQueueSystem.JobState() {SvcQueueSystem.JobState.Success}

        ' qStatus starts empty, so at least one poll happens unless numJobs is zero or less; the
        ' 50-pass cap limits the wait to about 50 seconds.
        While loopCtr < 50 AndAlso qStatus.Status.Count < numJobs
            ' Подождать секунду:
            System.Threading.Thread.Sleep(1000)
            ' Проверить состояние очереди:
            qStatus = queueSystemClient.ReadMyJobStatus(jobTypeList, jobStateList, startTime, Date.Now, numJobs, True, SvcQueueSystem.SortColumn.QueueTime, SvcQueueSystem.SortOrder.Descending)

            ' Only the increment of loopCtr matters; the Max result is discarded.
            System.Math.Max(System.Threading.Interlocked.Increment(loopCtr), loopCtr - 1)
        End While

        ' Only jobs in the Success state are read, so failed jobs simply look missing and the wait
        ' ends False once the cap is reached.
        If qStatus.Status.Count = numJobs Then
            bSuccess = True
        Else
            bSuccess = False
        End If
        WaitForQueue = bSuccess

    End Function
End Class
