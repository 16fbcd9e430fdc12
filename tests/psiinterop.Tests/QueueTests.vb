Imports psiinterop
Imports psiinterop.QueueWS

''' <summary>
''' The queue waits of Queue, against replies queued in SoapReplies.
''' </summary>
<Collection("PSI")>
Public Class QueueTests
    Private Const QueueNs As String = "http://schemas.microsoft.com/office/project/server/webservices/QueueSystem/"
    Private ReadOnly projectUid As Guid = Guid.NewGuid()

    Public Sub New()
        SoapReplies.Reset()
        PSI.PROJECT_SERVER_URI = SoapReplies.BaseUri
    End Sub

    Private Function StatusSet(ParamArray rows() As Tuple(Of Guid, Date)) As QueueStatusDataSet
        Dim ds As New QueueStatusDataSet()
        For Each r In rows
            Dim row = ds.Status.NewStatusRow()
            row.JobInfoGUID = r.Item1
            row.QueueCompletedTime = r.Item2
            ds.Status.AddStatusRow(row)
        Next
        Return ds
    End Function

    <Fact>
    Public Sub WaitForJobPollsUntilSuccessAndThrowsOnAFailedJob()
        Dim job = Guid.NewGuid()
        SoapReplies.AddResult(QueueNs, "GetJobWaitTime", "0")
        SoapReplies.AddResult(QueueNs, "GetJobCompletionState", "Processing", "errorString", "")
        SoapReplies.AddResult(QueueNs, "GetJobCompletionState", "Success", "errorString", "")
        Queue.WaitForQueue(job)
        Assert.Equal({"GetJobWaitTime", "GetJobCompletionState", "GetJobCompletionState"}, SoapReplies.Calls)

        SoapReplies.AddResult(QueueNs, "GetJobWaitTime", "0")
        SoapReplies.AddResult(QueueNs, "GetJobCompletionState", "Failed", "errorString", "disk full")
        Dim ex = Assert.Throws(Of ApplicationException)(Sub() Queue.WaitForQueue(job))
        Assert.Contains("Failed", ex.Message)
        Assert.Contains(job.ToString(), ex.Message)
        Assert.Contains("disk full", ex.Message)
    End Sub

    <Fact>
    Public Sub WaitForProjectJobReturnsTheFirstRowOfThatProject()
        SoapReplies.AddDataSet(QueueNs, "ReadMyJobStatus", StatusSet(
            Tuple.Create(Guid.NewGuid(), #2024-03-01 10:00#),
            Tuple.Create(projectUid, #2024-03-01 11:00#),
            Tuple.Create(projectUid, #2024-03-01 12:00#)))
        Dim row = Queue.WaitForQueue(projectUid, QueueMsgType.ProjectCheckIn, #2024-03-01#)
        Assert.Equal(projectUid, row.JobInfoGUID)
        Assert.Equal(#2024-03-01 11:00#, row.QueueCompletedTime)
    End Sub

    <Fact>
    Public Sub LastCompletedTimeIsTheLatestJobOfTheProjectOrMinValue()
        SoapReplies.AddDataSet(QueueNs, "ReadMyJobStatus", StatusSet(
            Tuple.Create(projectUid, #2024-03-01 11:00#),
            Tuple.Create(Guid.NewGuid(), #2024-03-02 09:00#),
            Tuple.Create(projectUid, #2024-03-01 15:30#),
            Tuple.Create(projectUid, #2024-03-01 12:00#)))
        Assert.Equal(#2024-03-01 15:30#, Queue.GetLastJobQueueCompletedTime(projectUid, QueueMsgType.ProjectPublish, #2024-03-01#))

        SoapReplies.AddDataSet(QueueNs, "ReadMyJobStatus", StatusSet(Tuple.Create(Guid.NewGuid(), #2024-03-02 09:00#)))
        Assert.Equal(Date.MinValue, Queue.GetLastJobQueueCompletedTime(projectUid, QueueMsgType.ProjectPublish, #2024-03-01#))
    End Sub
End Class
