Imports System.ComponentModel
Imports System.Globalization
Imports System.Threading

Public Class ProgressInfo
    ''' <summary>
    ''' Polls the shared reporter every 1000 ms, starting once the window is shown: a close from
    ''' the timer before the window is up (a job that ends at once) would dispose the form that
    ''' Application.Run is about to show. A timer of the window's own, so the bar, the label and the
    ''' close are changed only on the window's thread.
    ''' </summary>
    Private WithEvents updTimer As New System.Windows.Forms.Timer With {.Interval = 1000}
    Dim logPath As String
    Public Delegate Sub WorkCompletedHandler(ByVal result As Object, ByVal err As String, ByVal cancelled As Boolean)
    Public Delegate Sub CancelHandler()
    Public Delegate Function DoWorkHandler(ByVal argument As Object, ByVal worker As ProgressReporter, ByVal e As DoWorkEventArgs) As Object
    ''' <summary>
    ''' Shared, so each new window takes the reporter and cancel method of the current run; Start sets
    ''' a new reporter for each run.
    ''' </summary>
    Private Shared WorkCancelMethod As CancelHandler
    Private Shared worker As ProgressReporter = New ProgressReporter()
    Private reporter As ProgressReporter = worker
    Private cancelMethod As CancelHandler = WorkCancelMethod

    Public Sub New()

        ' Этот вызов является обязательным для конструктора форм Windows Forms.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        Me.Text = worker.WorkName

        Try
            Dim path As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location)
            logPath = path & "\Log\Progress.txt"
            ' Deleted whenever a window is created, so the log holds only errors from the latest
            ' window; failures here are ignored.
            If IO.File.Exists(logPath) Then IO.File.Delete(logPath)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ProgressInfo_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        updTimer.Start()
    End Sub

    Private Sub updTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles updTimer.Tick
        updateProgress(reporter)
    End Sub

    Private Sub updateProgress(ByVal stateInfo As Object)
        Try
            If stateInfo.Finished Then
                updTimer.Stop()
                Me.Close()
            End If


            If stateInfo.ProgressPercentage >= Me.ProgressBar1.Minimum And _
               stateInfo.ProgressPercentage <= Me.ProgressBar1.Maximum Then
                Me.ProgressBar1.Value = stateInfo.ProgressPercentage
            End If

            If stateInfo.stateInfo IsNot Nothing Then Me.TaskLabel.Text = stateInfo.stateInfo.ToString
        Catch ex As Exception
            ' Errors are logged, not thrown, so a failed tick does not stop the window's thread.
            Try : IO.File.AppendAllText(logPath, ex.ToString) : Catch : End Try
        End Try
    End Sub

    ''' <summary>
    ''' Sets the flag the work has to poll, then calls the optional cancel method given to Start.
    ''' </summary>
    Private Sub cancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelExecButton.Click
        reporter.CancellationPending = True
        If cancelMethod IsNot Nothing Then
            cancelMethod.Invoke()
        End If
    End Sub

    ''' <summary>
    ''' Runs doWorkMethod on the calling thread and blocks until it ends, while the window runs on
    ''' its own thread. err is an empty string on success; cancelled is whatever the work left in
    ''' e.Cancel.
    ''' </summary>
    Public Shared Sub Start(ByVal workName As String, ByVal doWorkMethod As DoWorkHandler, ByVal workCompletedMethod As WorkCompletedHandler, ByVal argument As Object, Optional cancelMethod As CancelHandler = Nothing)
        Dim reporter As New ProgressReporter()
        reporter.Init(workName)
        worker = reporter
        WorkCancelMethod = cancelMethod
        Dim thread As Thread = New Thread(New ThreadStart(AddressOf ShowForm))
        thread.Start()
        Dim result As Object = Nothing
        Dim err As String = ""
        Dim e As DoWorkEventArgs = New DoWorkEventArgs(argument)
        Try
            result = doWorkMethod.Invoke(argument, reporter, e)
        Catch ex As Exception
            err = ex.ToString
        End Try
        reporter.Finished = True

        ' Without a completion handler, a non-empty error is shown here; with one, the handler
        ' receives the error text instead.
        If workCompletedMethod Is Nothing Then
            If ((err IsNot Nothing) And (err <> "")) Then
                Misc.ShowExtError("", err)
            End If
        Else
            workCompletedMethod.Invoke(result, err, e.Cancel)
        End If
    End Sub

    Private Shared Sub ShowForm()
        Dim psi As ProgressInfo = New ProgressInfo()
        ' Application.Run gives this thread its own message loop, which ends when the timer closes
        ' the window.
        System.Windows.Forms.Application.Run(New ProgressInfo())
    End Sub

    Public Class ProgressReporter
        Public WorkName As String = "Progress"
        Public Lang As System.Globalization.CultureInfo
        Public ProgressPercentage As Integer = 0
        Public StateInfo As Object
        Public CancellationPending As Boolean = False
        Public Finished As Boolean = False

        Public Sub Init(ByVal name As String)
            Me.ProgressPercentage = 0
            Me.StateInfo = Nothing
            Me.CancellationPending = False
            ' Finished is reset too, so the first tick of a new window does not close it at once.
            Me.Finished = False
            Me.WorkName = name
        End Sub

        Public Sub ReportProgress(ByVal percentProgress As Integer, ByVal userState As Object)
            Try
                Me.ProgressPercentage = percentProgress
                Me.StateInfo = userState
            Catch ex As Exception

            End Try
        End Sub
    End Class
End Class
