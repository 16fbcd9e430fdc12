' Runs a caller-supplied delegate on a BackgroundWorker and reports its progress, cancellation and
' outcome. StartAsync stores the work and completion delegates, then starts the worker. The worker
' events run the work delegate, update the bar and label, and pass the outcome to the completion
' delegate.
Imports System.ComponentModel

Public Class ExecutionProgress

    Public Event CancelExecution()

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelExecButton.Click
        ' Once StartAsync has run, Cancel only requests cancellation; the work delegate must check
        ' worker.CancellationPending and set e.Cancel.
        If Me.WorkCompleated IsNot Nothing Then
            backgroundWorker1.CancelAsync()
        Else
            RaiseEvent CancelExecution()
        End If

    End Sub

    'Thes data is used for the async operations
    Private WithEvents backgroundWorker1 As New BackgroundWorker
    Public Delegate Function DoWorkHandler(ByVal argument As Object, ByVal worker As BackgroundWorker, ByVal e As System.ComponentModel.DoWorkEventArgs) As Object
    Private DoWork As DoWorkHandler
    Public Delegate Sub WorkCompleatedHandler(ByVal result As Object, ByVal err As String, ByVal cancelled As Boolean)
    Private WorkCompleated As WorkCompleatedHandler = Nothing


    Private Sub backgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) _
    Handles backgroundWorker1.DoWork
        Dim worker As BackgroundWorker = DirectCast(sender, BackgroundWorker)
        ' Runs off the UI thread, and the delegate's return value becomes the worker result.
        e.Result = Me.DoWork(e.Argument, worker, e)
    End Sub

    Private Sub backgroundWorker1_RunWorkerCompleted(ByVal sender As Object, _
        ByVal e As RunWorkerCompletedEventArgs) Handles backgroundWorker1.RunWorkerCompleted
        ' Error is checked, then Cancelled, before e.Result is read, because Result throws when
        ' either is set.
        If e.Error IsNot Nothing Then
            Me.WorkCompleated(Nothing, e.Error.ToString, e.Cancelled)
        ElseIf e.Cancelled Then
            Me.WorkCompleated(Nothing, "", e.Cancelled)
        Else
            Me.WorkCompleated(e.Result, "", e.Cancelled)
        End If
    End Sub

    Private Sub backgroundWorker1_ProgressChanged(ByVal sender As Object, _
        ByVal e As ProgressChangedEventArgs) Handles backgroundWorker1.ProgressChanged
        ' The percent must lie within the bar's range, and UserState is the text passed to
        ' ReportProgress.
        Me.ProgressBar1.Value = e.ProgressPercentage
        Me.TaskLabel.Text = e.UserState.ToString
    End Sub

    'Start the async method running - the async and compleated methods
    Public Sub StartAsync(ByVal doWorkMethod As DoWorkHandler, ByVal workCompleatedMethod As WorkCompleatedHandler, ByVal argument As Object)
        ' Both delegates are stored before RunWorkerAsync so the worker events find them set.
        Me.DoWork = doWorkMethod
        Me.WorkCompleated = workCompleatedMethod
        backgroundWorker1.WorkerReportsProgress = True
        backgroundWorker1.WorkerSupportsCancellation = True
        backgroundWorker1.RunWorkerAsync(argument)

    End Sub

End Class
