' Routes exceptions that escape Windows Forms UI threads, and those unhandled anywhere in the
' application domain, to one Handler that shows them to the user.
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Threading

Public Class UnhandledExceptionHandler
    Public Shared Sub Init()
        AddHandler System.Windows.Forms.Application.ThreadException, AddressOf OnApplicationUnhandledException
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf OnDomainUnhandledException
    End Sub

    Public Shared Sub OnApplicationUnhandledException(sender As Object, e As ThreadExceptionEventArgs)
        Handler(e.Exception)
    End Sub

    Private Shared curMessage As String
    Public Shared Sub Handler(ex As Exception)
        ' curMessage keeps the last message shown, so the same message arriving twice in a row is
        ' displayed only once.
        If ex IsNot Nothing AndAlso curMessage <> ex.Message Then
            ' CancelExecutionException gets a plain message box, while anything else goes to
            ' Misc.ShowExtError with the full exception text.
            If TypeOf ex Is CancelExecutionException Then
                MsgBox(ex.Message)
            Else
                Misc.ShowExtError(ex.Message, ex.ToString)
            End If
            curMessage = ex.Message
        End If
    End Sub

    Public Shared Sub OnDomainUnhandledException(sender As Object, e As UnhandledExceptionEventArgs)
        Handler(DirectCast(e.ExceptionObject, Exception))
    End Sub
End Class
