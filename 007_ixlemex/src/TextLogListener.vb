' Collects log output as text lines in memory and writes them to a .txt file on Flush. Every write
' appends to one buffer, each ending with CRLF, and Flush empties it.
Imports System.IO

Public Class TextLogListener
    Inherits LogListener

    Private Text As String = ""

    ' Implements WriteEntry for .Write statements
    Public Overrides Sub WriteEntry(ByVal value As Object, Optional ByVal entryName As String = "Entry", Optional ByVal name As String = "msg", Optional ByVal parent As String = "")
        ' Default entry and field names are left out: WriteEntry(5, "Count", "n") adds "Count:
        ' n=5", and WriteEntry(5) adds "5".
        Text &= IIf(entryName = "Entry", "", entryName & ": ") & IIf(name = "msg", "", name & "=") & value.ToString() & vbCrLf
    End Sub

    ' Implements WriteError for the .WriteError statements
    Public Overrides Sub WriteError(ByVal msg As String, Optional ByVal errType As String = "", Optional ByVal details As String = "", Optional ByVal parent As String = "")
        ' pra evitar exceder o no-value handler geneneric
        If msg <> "" Then
            Text &= msg & vbCrLf
        End If

        If details <> "" Then
            Text &= details & vbCrLf
        End If
    End Sub

    ' Implements WriteException for the exception throwing
    Public Overrides Sub WriteException(ByVal ex As Exception, Optional ByVal parent As String = "")
        Text &= ex.ToString() & vbCrLf
    End Sub

    ' Implements the bulk multiple entry 
    Public Overrides Sub WriteEntry(ByVal values() As Object, Optional ByVal entryName As String = "Entry", Optional ByVal names() As String = Nothing, Optional ByVal parent As String = "", Optional ByVal join As Boolean = False, Optional ByVal idAttr As String = "", Optional ByVal nameAttr As String = "")
        Text &= IIf(entryName = "Entry", "", entryName & ": ")
        Dim name As String
        Dim x As Integer
        For x = 0 To values.Length() - 1
            ' Fields without a name fall back to F plus their index, so values {1, 2} with names
            ' {"a"} give " a=1 F1=2".
            name = "F" + x.ToString()
            If Not names Is Nothing Then
                If x < names.Length() Then
                    name = names(x)
                End If
            End If
            Text &= " " + name + "=" + values(x).ToString()
        Next
        Text += vbCrLf
    End Sub

    Public Overrides Sub Flush(ByVal fileName As String)
        ' An empty buffer writes no file. Otherwise WriteAllText replaces any existing file, and
        ' the buffer is cleared so later flushes hold only new lines.
        If Text <> "" Then
            File.WriteAllText(fileName + ".txt", Text)
            Text = ""
        End If
    End Sub

End Class
