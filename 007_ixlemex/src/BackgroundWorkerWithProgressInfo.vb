' Shows a progress form over the Project window while a delegate runs in the background, then
' closes it and passes the outcome on. Start makes a fresh instance. ShowAndStart fits the
' TransparentPanel to the Project window and shows ExecutionProgress on it. ExecutionProgress
' calls CloseFormWhenCompleated back when the work ends.
Imports Microsoft.Office.Interop.MSProject

Public Class BackgroundWorkerWithProgressInfo

    'These are the forms used to show progress info
    Private tf As New TransparentPanel
    Private execProgress As New ExecutionProgress
    ''' <summary>
    ''' The caller's completion handler, kept until CloseFormWhenCompleated runs; Nothing means
    ''' errors are shown here instead.
    ''' </summary>
    Private WorkCompleated As ExecutionProgress.WorkCompleatedHandler = Nothing

    'Start a work while showing data about the running work
    Private Sub ShowAndStart(ByVal workName As String, ByVal doWorkMethod As ExecutionProgress.DoWorkHandler, ByVal workCompleatedMethod As ExecutionProgress.WorkCompleatedHandler, ByVal argument As Object, ByVal application As Microsoft.Office.Interop.MSProject.Application)
        Me.WorkCompleated = workCompleatedMethod

        Dim ap As New AppWindow(application.Caption)
        Me.tf = New TransparentPanel
        ' Project gives position and size in points. A Graphics on the host window with PageUnit
        ' set to Point turns them into device pixels at that window's DPI, e.g. 72 points become
        ' 96 pixels at 96 DPI.
        Dim gr As System.Drawing.Graphics = System.Drawing.Graphics.FromHwnd(ap.Handle)
        Dim ptArray(1) As System.Drawing.Point
        ptArray(0) = New System.Drawing.Point(application.Left, application.Top)
        ptArray(1) = New System.Drawing.Point(application.Width, application.Height)
        Dim oldPageUnit As System.Drawing.GraphicsUnit = gr.PageUnit
        gr.PageUnit = System.Drawing.GraphicsUnit.Point
        gr.TransformPoints(System.Drawing.Drawing2D.CoordinateSpace.Device, System.Drawing.Drawing2D.CoordinateSpace.Page, ptArray)
        gr.PageUnit = oldPageUnit
        gr.Dispose()
        Me.tf.Left = ptArray(0).X - 1
        Me.tf.Top = ptArray(0).Y - 1
        Me.tf.Width = ptArray(1).X
        Me.tf.Height = ptArray(1).Y
        Me.tf.Text = "SyneVik: " & workName

        Me.tf.Show(ap)
        Me.execProgress.Text = workName
        Me.execProgress.Show(Me.tf)

        ' Completion goes to CloseFormWhenCompleated so both forms close before the caller's
        ' handler runs.
        Me.execProgress.StartAsync(doWorkMethod, AddressOf CloseFormWhenCompleated, argument)
    End Sub

    Private Sub CloseFormWhenCompleated(ByVal result As Object, ByVal ex As String, ByVal cancelled As Boolean)
        Try
            Me.execProgress.Close()
            Me.tf.Close()
            ' Without a caller handler, only a non-empty error text is shown; results and
            ' cancellation are dropped.
            If Me.WorkCompleated Is Nothing Then
                If Not ex Is Nothing And ex <> "" Then
                    ShowExtError("", ex.ToString())
                End If
            Else
                Me.WorkCompleated(result, ex, cancelled)
            End If
        Catch exception As System.Exception
            ShowExtError("", exception.ToString())
        End Try
    End Sub

    Public Shared Sub Start(ByVal workName As String, ByVal doWorkMethod As ExecutionProgress.DoWorkHandler, ByVal workCompleatedMethod As ExecutionProgress.WorkCompleatedHandler, ByVal argument As Object, ByVal application As Microsoft.Office.Interop.MSProject.Application)
        ' A new instance per call keeps each work's forms and handler apart.
        Dim bw As New BackgroundWorkerWithProgressInfo
        bw.ShowAndStart(workName, doWorkMethod, workCompleatedMethod, argument, application)
    End Sub
End Class
