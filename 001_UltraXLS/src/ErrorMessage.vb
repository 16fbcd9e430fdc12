' Logs an exception, ignoring any failure while logging, and shows a modal error dialog only on
' the UI thread.
Imports System.Windows.Forms

Public Class ErrorMessage

    Public Shared Sub Show(ByVal ex As Exception)
        Try
            Dim log As New XlsErrorLog(ex)
            log.Save()
        Catch
        End Try


        If AdminMisc.UIThreadId = Threading.Thread.CurrentThread.ManagedThreadId Then
            Dim form As New ErrorMessageForm(ex)
            form.ShowDialog()
        End If

    End Sub

End Class
