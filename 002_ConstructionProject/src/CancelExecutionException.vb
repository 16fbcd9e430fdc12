''' <summary>
''' Exception with the fixed message "Execution cancelled", created without any arguments.
''' </summary>
Public Class CancelExecutionException
    Inherits Exception

    Public Sub New()
        MyBase.New("Execution cancelled")
    End Sub

End Class
