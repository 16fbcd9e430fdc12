''' <summary>
''' Shows the UltraXLS controls, each in a window of its own, from a start window. With
''' --open-each every control is opened in turn, reported on the console and closed, and the
''' program ends with exit code 0 when all of them opened.
''' </summary>
Module Program

    <STAThread>
    Function Main(args As String()) As Integer
        Application.EnableVisualStyles()
        Dim openEach = args.Contains("--open-each")
        ' With the UI thread known, the library shows its errors (no server here) in a dialog;
        ' the unattended run leaves it unset, so errors are only logged.
        If Not openEach Then AdminMisc.UIThreadId = Threading.Thread.CurrentThread.ManagedThreadId
        ' Saving settings without a server throws on closing some windows; show it and go on.
        AddHandler Application.ThreadException, Sub(sender, e) ErrorMessage.Show(e.Exception)
        Dim start As New StartForm(openEach)
        Application.Run(start)
        Return start.Failures
    End Function

End Module
