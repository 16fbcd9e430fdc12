''' <summary>
''' One button a control; a button opens its control in a window.
''' </summary>
Public Class StartForm
    Inherits Form

    ''' <summary>
    ''' Each control with the calls its own callers make after creating it.
    ''' </summary>
    Private ReadOnly _controls As New List(Of KeyValuePair(Of String, Func(Of Control))) From {
        Entry("SchemeManagerControl", Function() New SchemeManagerControl),
        Entry("FormManagerControl", Function() New FormManagerControl),
        Entry("FormEditorControl", Function()
                                       Dim c As New FormEditorControl
                                       c.Init()
                                       Return c
                                   End Function),
        Entry("FormConstructorControl", Function() New FormConstructorControl),
        Entry("TableManagerControl", Function() New TableManagerControl),
        Entry("TableEditorControl", Function()
                                        Dim c As New TableEditorControl
                                        c.Init()
                                        Return c
                                    End Function),
        Entry("LinksManagerControl", Function()
                                         Dim c As New LinksManagerControl
                                         c.Init()
                                         Return c
                                     End Function),
        Entry("LinksEditorControl", Function()
                                        Dim c As New LinksEditorControl
                                        c.Init()
                                        Return c
                                    End Function),
        Entry("PeriodManagerControl", Function()
                                          Dim c As New PeriodManagerControl
                                          c.Init()
                                          Return c
                                      End Function),
        Entry("QueueControl", Function() New QueueControl),
        Entry("ErrorLogControl", Function() New ErrorLogControl),
        Entry("SettingsControl", Function()
                                     Dim c As New SettingsControl
                                     c.Init()
                                     Return c
                                 End Function),
        Entry("FillDataControl", Function() New FillDataControl),
        Entry("DialogueFirstRun", Function() New DialogueFirstRun),
        Entry("DirectoryExchange", Function() New DirectoryExchange),
        Entry("ConnectSetting", Function() New ConnectSetting),
        Entry("ConnectErrorDialog", Function() New ConnectErrorDialog),
        Entry("ActivationRequest", Function() New ActivationRequest),
        Entry("SetUserName", Function() New SetUserName)}

    Private ReadOnly _openEach As Boolean
    Private WithEvents _timer As New Timer With {.Interval = 200}
    Private _next As Integer
    Public Failures As Integer

    Public Sub New(openEach As Boolean)
        _openEach = openEach
        Text = "UltraXLS"
        Size = New Drawing.Size(320, 720)
        Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .FlowDirection = FlowDirection.TopDown, .AutoScroll = True}
        For Each item In _controls
            Dim button As New Button With {.Text = item.Key, .Width = 280}
            AddHandler button.Click, Sub() Open(item)
            panel.Controls.Add(button)
        Next
        Controls.Add(panel)
    End Sub

    Private Shared Function Entry(name As String, create As Func(Of Control)) As KeyValuePair(Of String, Func(Of Control))
        Return New KeyValuePair(Of String, Func(Of Control))(name, create)
    End Function

    ''' <summary>
    ''' A form is shown as it is; a user control is docked in a window named after it.
    ''' </summary>
    Private Function Open(item As KeyValuePair(Of String, Func(Of Control))) As Form
        Dim control = item.Value.Invoke()
        Dim window = TryCast(control, Form)
        If window Is Nothing Then
            window = New Form With {.Text = item.Key, .Size = New Drawing.Size(900, 600)}
            control.Dock = DockStyle.Fill
            window.Controls.Add(control)
        End If
        window.Show(Me)
        Return window
    End Function

    Protected Overrides Sub OnShown(e As EventArgs)
        MyBase.OnShown(e)
        If _openEach Then _timer.Start()
    End Sub

    Private Sub OpenNext() Handles _timer.Tick
        _timer.Stop()
        If _next >= _controls.Count Then
            Console.WriteLine($"{_controls.Count - Failures} of {_controls.Count} opened")
            Close()
            Return
        End If
        Dim item = _controls(_next)
        _next += 1
        Try
            Dim window = Open(item)
            Application.DoEvents()
            Console.WriteLine($"opened {item.Key}: {window.Text}")
            ' Disposed without closing, so forms that store their values on closing store none.
            window.Hide()
            window.Dispose()
        Catch ex As Exception
            Failures += 1
            Console.WriteLine($"failed {item.Key}: {ex}")
        End Try
        _timer.Start()
    End Sub

End Class
