''' <summary>
''' Closes the window on Cancel; on OK, it first calls pc.SaveSettings, then closes.
''' </summary>
Public Class ConnectSetting
    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(sender As Object, e As EventArgs) Handles bOk.Click
        Me.pc.SaveSettings()
        Me.Close()
    End Sub
End Class
