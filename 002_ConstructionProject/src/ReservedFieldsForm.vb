''' <summary>
''' Saves ReservedFields when the form closes. On load, it caps the window at the primary screen's
''' working area minus 80 by 120 pixels, and scales the minimum width from that area's height by the
''' form's current scale width.
''' </summary>
Public Class ReservedFieldsForm

    Private Sub ReservedFieldsForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        ReservedFields.Save()

    End Sub

    Private Sub ReservedFieldsForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim rc As Rectangle = Screen.PrimaryScreen.WorkingArea
        MaximumSize = New Size(rc.Width - 80, rc.Height - 120)
        MinimumSize = New Size(CInt((rc.Height - 400) * CurrentAutoScaleDimensions.Width / 192.0F), 300)
    End Sub
End Class
