Imports System.Text.RegularExpressions

''' <summary>The UltraXLS example, which shows the library's admin controls, each in a window.</summary>
Public Class ExampleTests

    ''' <summary>Run unattended, as with --open-each, every control of the example opens and closes.</summary>
    <Fact>
    Public Sub EveryAdminControlOfTheExampleOpens()
        Dim output As New StringWriter
        Dim console = System.Console.Out
        System.Console.SetOut(output)
        Dim start As New UltraXLS.Example.StartForm(True)
        Try
            start.ShowDialog()
        Finally
            System.Console.SetOut(console)
        End Try

        Dim text = output.ToString()
        Assert.Equal(0, start.Failures)
        Dim count = Regex.Match(text, "(\d+) of \1 opened")
        Assert.True(count.Success, text)
        Assert.InRange(CInt(count.Groups(1).Value), 1, Integer.MaxValue)
        Assert.Equal(CInt(count.Groups(1).Value), Regex.Matches(text, "^opened ", RegexOptions.Multiline).Count)
    End Sub

End Class
