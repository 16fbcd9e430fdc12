''' <summary>
''' A form whose FormClosing handler is empty, so closing runs no extra code.
''' </summary>
Public Class CofigName

    Private Sub PulNormName_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub
End Class
