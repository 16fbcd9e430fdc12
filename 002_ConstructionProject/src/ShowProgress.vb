' Hosts a long-running job in a progress dialog. Each constructor stores one of three work
' delegate types in _prc2. Load sets up the optional total bar and the header, and Shown calls
' StartThreaded. StartThreaded picks the task by delegate type, runs it through the UI
' synchronization context and blocks until it ends. The worker reports through ProgressChanged or
' ReportProgress, sets pjIndex when it moves to another project, and watches Ctkn, which the
' Cancel button triggers.
Imports System.Threading
Imports Microsoft.Office.Interop

Public Class ShowProgress
    Public CurState$
    ''' <summary>
    ''' Key is a project index matched against pjIndex; Value is that project's item count, used as
    ''' its weight in the total bar.
    ''' </summary>
    Public PjArray As List(Of KeyValuePair(Of Integer, Integer))
    ''' <summary>
    ''' Set by the worker; the total bar advances only when this differs from the last index
    ''' counted.
    ''' </summary>
    Public pjIndex%
    Public asynhState As Object
    Public callBack As AsyncCallback
    Public Header As String
    Delegate Sub AsyncProcessing(pj As MSProject.Project, ct As CancellationToken, ShPrg As ShowProgress)
    Delegate Sub AsyncProcessingReports(per As Integer, ct As CancellationToken, ShPrg As ShowProgress)
    Delegate Sub DoWorkSub(ShPrg As ShowProgress, exportFolderPath As String)
    Dim _Tsk As Threading.Tasks.Task
    Dim _ShowTotalProgress As Boolean
    Dim _TotalProgressValue%
    Dim _pj As MSProject.Project
    Dim _per As Integer
    Public Ctkn As CancellationTokenSource
    Dim _workdesc$
    Dim _hdr$
    Dim _exportFolderPath$
    ''' <summary>
    ''' _prc2 holds whichever delegate a constructor received, and StartThreaded dispatches on its
    ''' runtime type.
    ''' </summary>
    Dim _prc2 As Object, _curPjIndex%, _TotalPJArrayItems%
    Dim _PercentComplete As SByte
    Sub New(pj As MSProject.Project, prc As AsyncProcessing, hdr As String, Optional ShowTotalProgress As Boolean = False)

        ' Вызов является обязательным для конструктора.
        InitializeComponent()
        Ctkn = New CancellationTokenSource
        _ShowTotalProgress = ShowTotalProgress
        _pj = pj
        _prc2 = prc
        _hdr = hdr
        ' When ShowTotalProgress is set, _TotalPJArrayItems is still 0 here, so Load rebuilds this
        ' header once PjArray has been summed.
        Header = String.Format("{0}  {1}{2}{3}  ", hdr, "▌"c, String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgTasks, IIf(_ShowTotalProgress, _TotalPJArrayItems, _pj.Tasks.Count)), "▐"c)
    End Sub
    Sub New(pj As MSProject.Project, prc As AsyncProcessingReports, per As Integer, hdr As String, Optional ShowTotalProgress As Boolean = False)

        ' Вызов является обязательным для конструктора.
        InitializeComponent()
        Ctkn = New CancellationTokenSource
        _ShowTotalProgress = ShowTotalProgress
        _pj = pj
        _per = per
        _prc2 = prc
        Header = String.Format("  {1}{0}{1}  ", hdr, "▌"c)
    End Sub
    Sub New(prc As AsyncProcessingReports, per As Integer, hdr As String, Optional ShowTotalProgress As Boolean = False)

        ' Вызов является обязательным для конструктора.
        InitializeComponent()
        Ctkn = New CancellationTokenSource
        _ShowTotalProgress = ShowTotalProgress
        _pj = PPInterop.application.ActiveProject
        _per = per
        _prc2 = prc
        Header = String.Format("  {1}{0}{1}  ", hdr, "▌"c)
    End Sub
    Sub New(prc As DoWorkSub, workDesc$, exportFolderPath$, Optional ShowTotalProgress As Boolean = False)
        InitializeComponent()
        Ctkn = New CancellationTokenSource
        _ShowTotalProgress = ShowTotalProgress
        _pj = PPInterop.application.ActiveProject
        _workdesc = workDesc
        _exportFolderPath = exportFolderPath
        _prc2 = prc
        Header = String.Format("  {1}{0}{1}  ", workDesc, "▌"c)
    End Sub
    Private Sub ShowProgress_Load(sender As Object, e As EventArgs) Handles Me.Load
        ProgressBar1_Total.Visible = _ShowTotalProgress
        ' Sums the weights, so values 30 and 70 give _TotalPJArrayItems = 100.
        If _ShowTotalProgress AndAlso PjArray IsNot Nothing Then
            For Each pr In PjArray
                _TotalPJArrayItems += pr.Value
            Next
            ProgressBar1_Total.Value = 0
            If TypeOf _prc2 Is AsyncProcessing Then
                Header = String.Format("{0}  {1}{2}{3}  ", _hdr, "▌"c, String.Format(My.Resources.messages.SqlSyn_ShowProgress_MsgTasks, _TotalPJArrayItems), "▐"c)
            End If
        End If
        ' Replaces the source created by the constructor, so the worker and the Cancel button both
        ' use this new token.
        Ctkn = New CancellationTokenSource
        Label1_Description.Text = Header
    End Sub
    Private Sub ShowProgress_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        StartThreaded()
    End Sub
    Public Sub StartThreaded()
        PPInterop.application.ScreenUpdating = False
        Try

            If TypeOf _prc2 Is AsyncProcessing Then
                ' Each branch wraps the stored delegate in a parameterless Action so that one Task
                ' type serves every signature.
                _Tsk = New Task(CType(Sub() DirectCast(_prc2, AsyncProcessing).Invoke(_pj, Ctkn.Token, Me), Action), Ctkn.Token)

            ElseIf TypeOf _prc2 Is AsyncProcessingReports Then
                _Tsk = New Task(CType(Sub() DirectCast(_prc2, AsyncProcessingReports).Invoke(_per, Ctkn.Token, Me), Action), Ctkn.Token)

            ElseIf TypeOf _prc2 Is DoWorkSub Then
                _Tsk = New Task(CType(Sub() DirectCast(_prc2, DoWorkSub).Invoke(Me, _exportFolderPath), Action), Ctkn.Token)
            Else
                Me.Close()
            End If
            ' Scheduling on the current synchronization context runs the work on the UI thread,
            ' where it can update the controls directly.
            _Tsk.Start(TaskScheduler.FromCurrentSynchronizationContext)
            ProgressIndicator1.Start()
            If TypeOf _prc2 Is DoWorkSub Then
                _Tsk.Wait()
            Else
                ' For the delegate kinds other than DoWorkSub, a separate pool task scrolls the
                ' header text while the work task runs.
                Dim tskGui As New Task(CType(Sub() RfrGUI(), Action))
                tskGui.Start()
                _Tsk.Wait()
                If tskGui.IsCompleted Then tskGui.Dispose()
            End If
        Catch ex As OperationCanceledException
            MsgBox("Canceled by user")
        Catch ex As AggregateException When TypeOf ex.InnerException Is OperationCanceledException
            MsgBox("Canceled by user")
        Catch ex As Exception
            MsgBox(ex.GetBaseException().Message)
        Finally
            ' Runs on every exit path, so ScreenUpdating is restored even after a failure or a
            ' cancel.
            _Tsk.Dispose()
            Ctkn.Dispose()
            ProgressIndicator1.Stop()
            PPInterop.application.ScreenUpdating = True
        End Try
        Me.Close()
    End Sub
    Private Sub RfrGUI()
        ' If _Tsk is Nothing, the comparison yields Nothing, and the loop ends at once.
        While _Tsk?.IsCompleted = False
            System.Threading.Thread.Sleep(200)
            Try
                ' The label belongs to the UI thread, so each change is marshalled through Invoke;
                ' errors, for example after the form closes, are swallowed.
                Me.Label1_Description.Invoke(New System.Windows.Forms.MethodInvoker(Sub()
                                                                                        Me.Label1_Description.Text = Me.ScrollingString(Me.Label1_Description.Text)
                                                                                    End Sub))
            Catch ex As Exception

            End Try
        End While
    End Sub
    Public Sub ProgressChanged(State$, ByVal Percentage As Integer)
        ProgressIndicator1.Percentage = Percentage
        Me.ProgressIndicator1.Text = State
        ' Counts each project once, when pjIndex first changes. Because _curPjIndex starts at 0, a
        ' first pjIndex of 0 adds nothing.
        If _ShowTotalProgress AndAlso Not _curPjIndex.Equals(pjIndex) Then
            For Each pr In PjArray
                If pjIndex = pr.Key Then
                    ' Integer division rounds down. A weight of 30 out of 100 adds 30, while three
                    ' weights of 1 add 33 each, ending at 99.
                    ProgressBar1_Total.Value += 100 * pr.Value \ _TotalPJArrayItems
                    _curPjIndex = pjIndex
                    Exit For
                End If
            Next
        End If
        Me.Refresh()
    End Sub
    Public Sub ReportProgress(percentProgress As Integer, Optional userState As Object = Nothing)
        ' Values above 100 raise a message and leave the bar where it was.
        If percentProgress > 100 Then
            MsgBox("Percentage >100")
        Else
            ProgressIndicator1.Percentage = percentProgress
        End If

        If userState IsNot Nothing Then
            Dim state$ = userState.ToString
            ' Text longer than 22 characters is cut to its first 21; a text of exactly 22
            ' characters is kept whole.
            If state.Length > 22 Then state = state.Substring(0, 21)
            Me.ProgressIndicator1.Text = state
        End If
        If _ShowTotalProgress AndAlso Not _curPjIndex.Equals(pjIndex) Then
            For Each pr In PjArray
                If pjIndex = pr.Key Then
                    ProgressBar1_Total.Value += 100 * pr.Value \ _TotalPJArrayItems
                    _curPjIndex = pjIndex
                    Exit For
                End If
            Next
        End If
        Me.Refresh()
    End Sub

    Private Sub cancelBtn_Click(sender As Object, e As EventArgs) Handles Button1_Cancel.Click
        ' This only signals the token; the work stops only where the delegate checks ct.
        If Ctkn IsNot Nothing Then Ctkn.Cancel()
    End Sub
    Private Function ScrollingString(someString As String) As String
        If String.IsNullOrEmpty(someString) Then Return someString
        ' Rotates the text left by one character, so "abc" becomes "bca"; repeated calls make the
        ' header scroll.
        Return someString.Substring(1) & someString.First
    End Function
End Class
