''' <summary>
''' OK stores the proxy fields through ProxyControl1.Save before closing, while Cancel closes
''' without storing anything.
''' </summary>
Public Class ConnectErrorDialog
    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' Save throws on non-numeric port text, which skips the Close below.
        ProxyControl1.Save()
        Me.Close()
    End Sub
End Class
