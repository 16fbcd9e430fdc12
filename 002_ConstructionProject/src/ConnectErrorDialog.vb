''' <summary>
''' Dialog whose OK button saves the settings of its ProxyControl1 before closing, while Cancel
''' closes without saving.
''' </summary>
Public Class ConnectErrorDialog

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        Me.ProxyControl1.SaveSettings()
        Me.Close()
    End Sub

End Class
