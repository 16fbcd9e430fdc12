''' <summary>
''' Info entry that prints the description, a line break, then a tab, a bar and the text, and ends
''' with a line break.
''' </summary>
Public Class InfoEntry
    Inherits AbstractEntry
    Public Sub New(ByVal desc As String, ByVal text As String)
        _desc = desc
        _text = text
    End Sub

    Public Overrides Function ToString() As String
        Return String.Format("{2}{0}{1}|  {3}{0}", vbCrLf, vbTab, _desc, _text)
    End Function
End Class
