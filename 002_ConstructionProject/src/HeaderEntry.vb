''' <summary>
''' Section-title entry that wraps its text in runs of equals signs; it sets no description and
''' keeps the Info level.
''' </summary>
Public Class HeaderEntry
    Inherits AbstractEntry
    Public Sub New(ByVal text As String)
        _text = text
    End Sub

    Public Overrides Function ToString() As String
        Return String.Concat("===========", _text, "===========")
    End Function
End Class
