''' <summary>
''' Runs a caller's work delegate on the calling thread while a progress form runs on its own thread
''' and polls a shared reporter once a second. Start makes a fresh reporter and stores it in the
''' shared field before starting the form thread, so the new form's timer reads that run's reporter.
''' Start then invokes the work with the reporter, sets Finished even on failure, and hands the
''' result, the exception text and e.Cancel to the completion delegate. The form updates its bar and
''' label on each poll, closes on Finished, and its cancel button only raises CancellationPending.
''' </summary>
Public Class ProgressInfo

    ''' <summary>
    ''' The work posts progress through the reporter, should poll CancellationPending, and may set
    ''' e.Cancel; its return value becomes the completion result.
    ''' </summary>
    Public Delegate Function DoWorkHandler( _
            ByVal argument As Object, _
            ByVal worker As ProgressReporter, _
            ByVal e As System.ComponentModel.DoWorkEventArgs) As Object
    Public Delegate Sub WorkCompleatedHandler( _
            ByVal result As Object, ByVal err As String, ByVal cancelled As Boolean)


    Public Class ProgressReporter
        Public workName As String = My.Resources.strings.PROGRESS_TITLE
        Public lang As Globalization.CultureInfo
        Public ProgressPercentage As Integer = 0
        Public stateInfo As Object
        Public CancellationPending As Boolean = False
        Public Finished As Boolean = False

        Sub Init()
            ProgressPercentage = 0
            stateInfo = Nothing
            CancellationPending = False
            Finished = False
        End Sub

        Sub ReportProgress(ByVal percentProgress As Integer, ByVal userState As Object)
            Try
                ProgressPercentage = percentProgress
                stateInfo = userState
            Catch ex As Exception

            End Try
        End Sub
    End Class

    Private WithEvents updTimer As Threading.Timer
    ''' <summary>
    ''' Shared, so each new form reads the reporter of the current run; Start sets a new one before each run.
    ''' </summary>
    Private Shared worker As New ProgressReporter
    Private logPath As String



    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.Text = worker.workName
        ' A due time of 0 with a 1000 ms period gives a first poll at once and then one each
        ' second.
        updTimer = New Threading.Timer(AddressOf UpdateProgress, worker, 0, 1000)

        Try
            Dim ASMPath As String = System.IO.Path.GetDirectoryName([Reflection].Assembly.GetExecutingAssembly.Location)
            logPath = ASMPath & "\Log\Progress.txt"
            ' Deleting the log here leaves only the exceptions from the current form's polls.
            If IO.File.Exists(logPath) Then IO.File.Delete(logPath)
        Catch ex As Exception

        End Try

    End Sub
    Private Sub UpdateProgress(ByVal stateInfo As Object)
        Try
            ' Ticks before the handle exists are skipped; a later tick retries.
            If Not Me.IsHandleCreated Then Return
            If Me.InvokeRequired Then
                ' Timer callbacks arrive on a pool thread, so the method re-enters itself on the
                ' form's thread.
                Me.BeginInvoke(New Threading.TimerCallback(AddressOf UpdateProgress), stateInfo)
                Return
            End If

            ' stateInfo is the reporter of this run, read late-bound; the form closes once the work
            ' sets Finished.
            If stateInfo.Finished Then
                updTimer.Dispose()
                Me.Close()
                Return
            End If

            ' Setting ProgressBar.Value out of range throws, so with a Maximum of 100 a reported
            ' 150 leaves the bar unchanged.
            If stateInfo.ProgressPercentage >= ProgressBar1.Minimum And _
                stateInfo.ProgressPercentage <= ProgressBar1.Maximum Then
                ProgressBar1.Value = stateInfo.ProgressPercentage
            End If

            If stateInfo.stateInfo IsNot Nothing Then TaskLabel.Text = stateInfo.stateInfo.ToString

        Catch ex As Exception
            Try
                IO.File.AppendAllText(logPath, ex.ToString)
            Catch exx As Exception

            End Try
        End Try
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelExecButton.Click
        ' Work stops only if the DoWork delegate checks this flag.
        worker.CancellationPending = True
    End Sub

    Public Shared Sub Start( _
        ByVal workName As String, _
        ByVal doWorkMethod As DoWorkHandler, _
        ByVal workCompleatedMethod As WorkCompleatedHandler, _
        ByVal argument As Object)

        Dim reporter As New ProgressReporter
        reporter.workName = workName
        worker = reporter

        Dim formThread As New Threading.Thread(AddressOf ShowForm)

        formThread.Start()

        Dim res As Object = Nothing
        Dim err As String = ""
        Dim e As New System.ComponentModel.DoWorkEventArgs(argument)

        Try

            ' The work runs synchronously, so Start returns only after the work and completion
            ' handling end.
            res = doWorkMethod.Invoke(argument, reporter, e)

        Catch ex As Exception
            err = ex.ToString
        End Try

        ' This is set after a throw as well, so the next poll still closes the form.
        reporter.Finished = True

        If workCompleatedMethod Is Nothing Then
            If Not err Is Nothing And err <> "" Then Misc.ShowExtError("", err)
        Else
            workCompleatedMethod.Invoke(res, err, e.Cancel)
        End If

    End Sub

    Private Shared Sub ShowForm()
        System.Windows.Forms.Application.Run(New ProgressInfo)
    End Sub

End Class
