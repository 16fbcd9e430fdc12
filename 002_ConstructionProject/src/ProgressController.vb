' Runs a work delegate while a progress dialog shows how far it has got, with the work and the
' dialog on separate threads as chosen by Mode. The work method receives the shared reporter,
' writes percentage and state into it, and reads its cancel flag; a 500 ms thread-pool timer reads
' the same reporter and passes updates onto the dialog's thread. When the work returns or throws,
' the reporter is marked finished and the next tick closes the dialog. DoWork then joins the other
' thread and rethrows any captured exception.
Imports System.Threading

''' <summary>
''' Класс для управления процессом работы приложения 
''' и его отображением в отдельном окне ControlForm или в основной форме 
''' </summary>
Public Class ProgressController
    Private WithEvents updTimer As System.Threading.Timer
    Private workMethod As [Delegate]
    Private workMethodArgs() As Object
    Private workDesc As String
    ''' <summary>
    ''' Written by the work thread and read by the timer; the same instance is reused across DoWork
    ''' calls.
    ''' </summary>
    Private reporter As ProgressReporter = New ProgressReporter()
    Private workThread As Thread
    Private _workException As Exception

    Private _workResult As Object

    Private WithEvents controlForm As ProgressControlForm
    Private WithEvents cancelButton As System.Windows.Forms.Button

    ''' <summary>
    ''' BackgroundControl shows the dialog on a new thread and runs the work on the caller's thread;
    ''' BackgroundWork does the reverse.
    ''' </summary>
    Public Enum ControlMode
        BackgroundControl = 1
        BackgroundWork = 2
    End Enum

    ''' <summary>
    ''' Left False, DoWork calls the delegate directly, with no thread, timer or window, and its
    ''' exceptions propagate unchanged.
    ''' </summary>
    Public enable As Boolean = False
    Public Delegate Function DoWorkFunc(ByVal reporter As ProgressReporter, ByVal arguments() As Object) As Object
    Public Delegate Sub DoWorkSub(ByVal reporter As ProgressReporter, ByVal arguments() As Object)
    Public Property Mode As ControlMode = ControlMode.BackgroundControl

    Public Sub New(ByVal doWork As DoWorkSub, ByVal workDesc As String, ByVal ParamArray workMethodArgs() As Object)
        init(doWork, workDesc, workMethodArgs)
    End Sub

    Public Sub New(ByVal doWork As DoWorkFunc, ByVal workDesc As String, ByVal ParamArray workMethodArgs() As Object)
        init(doWork, workDesc, workMethodArgs)
    End Sub

    Private Sub init(ByVal workMethod As [Delegate], ByVal workDesc As String, ByVal workMethodArgs() As Object)
        Me.controlForm = New ProgressControlForm()
        Me.cancelButton = Me.controlForm.CancelExecButton
        Me.workMethod = workMethod
        Me.controlForm.Text = workDesc
        Me.workDesc = workDesc
        Me.workMethodArgs = workMethodArgs

        ' Init resets percentage, state and cancellation but not Finished; DoWork clears that flag
        ' before each run.
        reporter.Init(workDesc)
        reporter.ControlForm = controlForm
    End Sub

    Public Function DoWork(Optional ByVal bypassForDebug As Boolean = False) As Object
        If Me.enable Then
            _workException = Nothing
            ' Without this, a second run would see Finished from the previous one, and the first
            ' tick would close the dialog at once.
            reporter.Finished = False
            If Not bypassForDebug Then
                Select Case Me.Mode
                    Case ControlMode.BackgroundControl
                        workThread = New Thread(New ThreadStart(AddressOf startControl))
                        workThread.Start()
                        updTimer = New System.Threading.Timer(AddressOf updateProgress, reporter, 0, 500)
                        startWork()
                    Case ControlMode.BackgroundWork
                        workThread = New Thread(New ThreadStart(AddressOf startWork))
                        workThread.Start()
                        updTimer = New System.Threading.Timer(AddressOf updateProgress, reporter, 0, 500)
                        startControl()
                End Select
                ' In BackgroundControl this waits for the dialog thread, so DoWork returns only
                ' after the window closes; in BackgroundWork it waits for the work.
                workThread.Join()
                updTimer.Dispose()
            Else
                startWork()
            End If

            If _workException IsNot Nothing Then
                ' In the threaded path this exception was caught from DynamicInvoke, so it arrives
                ' wrapped in a TargetInvocationException.
                Throw _workException
            End If
        Else
            If TypeOf Me.workMethod Is DoWorkFunc Then
                _workResult = CType(Me.workMethod, DoWorkFunc).Invoke(reporter, Me.workMethodArgs)
            End If
            If TypeOf Me.workMethod Is DoWorkSub Then
                CType(Me.workMethod, DoWorkSub).Invoke(reporter, Me.workMethodArgs)
                _workResult = Nothing
            End If
        End If

        Return _workResult
    End Function

    Private Sub cancelButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cancelButton.Click
        ' This only raises the flag; the work stops only if its method polls CancellationPending.
        reporter.CancellationPending = True
    End Sub

    Private Sub startWork()
        Try
            _workResult = Me.workMethod.DynamicInvoke(reporter, Me.workMethodArgs)
        Catch ex As Exception
            _workException = ex
        End Try
        ' Set after success or failure alike, so the timer closes the dialog either way.
        reporter.Finished = True
    End Sub

    Private Sub startControl()
        Try
            controlForm.ShowDialog()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub updateProgress(ByVal stateInfo As Object)
        Try
            ' The first tick fires at time 0, often before the dialog's handle exists, and such
            ' ticks do nothing.
            If Not Me.controlForm.IsHandleCreated Then Return
            If Me.controlForm.InvokeRequired Then
                ' Ticks run on pool threads, so the update re-posts itself to the dialog's thread
                ' with the same reporter.
                Me.controlForm.BeginInvoke(New TimerCallback(AddressOf updateProgress), stateInfo)
                Return
            End If
            ' These members are late-bound; a percentage outside the bar's range, such as 150
            ' against 0..100, is skipped rather than assigned.
            If stateInfo.ProgressPercentage >= Me.controlForm.ProgressBar1.Minimum And _
               stateInfo.ProgressPercentage <= Me.controlForm.ProgressBar1.Maximum Then
                Me.controlForm.ProgressBar1.Value = stateInfo.ProgressPercentage
            End If

            ' Late binding ignores case, so stateInfo.stateInfo resolves to the reporter's
            ' StateInfo field.
            If stateInfo.stateInfo IsNot Nothing Then Me.controlForm.TaskLabel.Text = stateInfo.stateInfo.ToString

            If reporter.Finished Then
                ' Closing ends ShowDialog in startControl, which lets the join in DoWork return.
                Me.controlForm.Close()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Общий класс для отображения процесса выполнения работы
    ''' </summary>
    Public Class ProgressReporter
        Public WorkName As String = "Progress"
        Public Lang As System.Globalization.CultureInfo
        Public ProgressPercentage As Integer = 0
        Public StateInfo As Object
        Public CancellationPending As Boolean = False
        Public Finished As Boolean = False
        Public ControlForm As System.Windows.Forms.Form

        Public Sub Init(ByVal name As String)
            Me.ProgressPercentage = 0
            Me.StateInfo = Nothing
            Me.CancellationPending = False
            Me.WorkName = name
        End Sub

        ''' <summary>
        ''' Only stores values; the dialog shows them at the next 500 ms tick.
        ''' </summary>
        Public Sub ReportProgress(ByVal percentProgress As Integer, ByVal userState As Object)
            Try
                Me.ProgressPercentage = percentProgress
                Me.StateInfo = userState
            Catch ex As Exception

            End Try
        End Sub
    End Class
End Class
