''' <summary>
''' Error log entry that prints its description and text on separate lines, each ending in a line
''' break, and reports Err as its level.
''' </summary>
Public Class ErrorEntry
    Inherits AbstractEntry
    Public Sub New(ByVal desc As String, ByVal text As String)
        _desc = desc
        _text = text
    End Sub

    Public Overrides Function ToString() As String
        Return _desc & vbCrLf & _text & vbCrLf
    End Function

    Public Overrides Function Level() As GlobalLogger.Messages.LogLevel
        Return GlobalLogger.Messages.LogLevel.Err
    End Function
End Class
