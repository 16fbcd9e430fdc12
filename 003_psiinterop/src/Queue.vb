' Waits for queued jobs on the queue service reached through PSI.QueueSvc and reads their status
' rows. The Sub overload works from a job ID: it sleeps for the wait time the service suggests,
' then polls the job's completion state until success, a failure state, or too many polls. The
' Function overload and GetLastJobQueueCompletedTime instead read this user's finished job status
' rows for one message type since a start date, then keep only rows whose JobInfoGUID matches the
' given GUID.
Imports System.Data
Imports psiinterop.QueueWS

Public Class Queue

    ''' <summary>
    ''' All thirteen JobState values, a wider set than the six finished states each status reader
    ''' builds locally.
    ''' </summary>
    Public Shared AllJobStates() As JobState = New JobState() {JobState.Success, JobState.Unknown, JobState.Failed, _
                                                                JobState.FailedNotBlocking, JobState.CorrelationBlocked, _
                                                                JobState.Canceled, JobState.OnHold, JobState.Processing, _
                                                                JobState.ProcessingDeferred, JobState.ReadyForLaunch, _
                                                                JobState.ReadyForProcessing, JobState.SendIncomplete, _
                                                                JobState.Sleeping}
    Public Shared Sub WaitForQueue(ByVal jobId As Guid)
        Dim iPos
        Dim bDone As Boolean = False
        Dim J As JobState
        Dim sMsg As String = String.Empty
        Dim iWaitTime As Integer = 0
        iPos = 0

        ' The returned wait time is treated as seconds, hence the multiplication by 1000 for
        ' Sleep.
        iWaitTime = PSI.QueueSvc.GetJobWaitTime(jobId)
        Threading.Thread.Sleep(iWaitTime * 1000)

        Do
            iPos += 1
            J = PSI.QueueSvc.GetJobCompletionState(jobId, sMsg)

            ' Success ends the loop; any other state is either a failure that throws or still
            ' pending.
            If J = JobState.Success Then
                ' success!!!
                Exit Do
            ElseIf J = JobState.Unknown Or _
                    J = JobState.Failed Or _
                    J = JobState.FailedNotBlocking Or _
                    J = JobState.CorrelationBlocked Or _
                    J = JobState.Canceled Then
                Throw New ApplicationException("Queue request failed " & J.ToString & " Job ID: " & jobId.ToString & " " & sMsg)
            Else
                ' With iPos incremented before each poll, pending states sleep 2 seconds after
                ' polls 1 to 5 and throw on the sixth.
                If iPos <= 5 Then
                    Threading.Thread.Sleep(2000)
                Else
                    Throw New ApplicationException("Queue request timeout expired - check the System Queue " & J.ToString & " Job ID: " & jobId.ToString _
                      & " " & sMsg)
                End If
            End If
        Loop

    End Sub

    Public Shared Function WaitForQueue(ByVal projGuid As Guid, ByVal jobType As QueueMsgType, ByVal qfromDate As DateTime) As QueueStatusDataSet.StatusRow

        Dim ds As QueueStatusDataSet

        ' Check Queue to see if save and checkin done
        Dim JobTypes() As QueueMsgType = New QueueMsgType() {jobType}
        ' Only finished states are requested, so a job still in progress yields no row and the
        ' loop retries.
        Dim JobStates() As JobState = New JobState() {JobState.Success, JobState.Unknown, JobState.Failed, _
                            JobState.FailedNotBlocking, JobState.CorrelationBlocked, JobState.Canceled}
        Dim dr() As DataRow
        Dim j As QueueStatusDataSet.StatusRow
        ' Allows up to 15 reads with 2-second sleeps between them, about 28 seconds, before giving
        ' up.
        Dim readsLeft As Integer = 15

        While True
            ds = PSI.QueueSvc.ReadMyJobStatus(JobTypes, JobStates, qfromDate, Date.MaxValue, 0, False, SortColumn.Undefined, SortOrder.Undefined)
            j = Nothing
            ' When several rows match the GUID, the first row returned by Select is used.
            dr = ds.Status.Select("JobInfoGUID='" & projGuid.ToString & "'")
            If dr.Length > 0 Then
                j = dr(0)
            End If
            ' If no row ever appears, j stays Nothing and Nothing is returned.
            If j Is Nothing Then
                readsLeft = readsLeft - 1
                If readsLeft > 0 Then
                    Threading.Thread.Sleep(2000)
                Else
                    Exit While
                End If
            Else
                Exit While
            End If
        End While

        Return j
    End Function
    Public Shared Function GetLastJobQueueCompletedTime(ByVal projGuid As Guid, ByVal jobType As QueueMsgType, ByVal qfromDate As DateTime) As DateTime

        Dim ds As QueueStatusDataSet

        ' Check Queue to see if save and checkin done
        Dim JobTypes() As QueueMsgType = New QueueMsgType() {jobType}
        Dim JobStates() As JobState = New JobState() {JobState.Success, JobState.Unknown, JobState.Failed, _
                           JobState.FailedNotBlocking, JobState.CorrelationBlocked, JobState.Canceled}
        Dim dr() As DataRow
        Dim j As QueueStatusDataSet.StatusRow

        ds = PSI.QueueSvc.ReadMyJobStatus(JobTypes, JobStates, qfromDate, Date.MaxValue, 0, False, SortColumn.Undefined, SortOrder.Undefined)
        dr = ds.Status.Select("JobInfoGUID='" & projGuid.ToString & "'")
        ' Stays DateTime.MinValue when no row matches the GUID.
        Dim dt As DateTime = DateTime.MinValue
        ' Each matching DataRow is cast to StatusRow so its QueueCompletedTime can be compared,
        ' keeping the latest.
        For Each j In dr
            If j.QueueCompletedTime > dt Then
                dt = j.QueueCompletedTime
            End If
        Next

        Return dt
    End Function

End Class
