''' <summary>
''' OK calls pc.Save and then closes the form, while Cancel only closes.
''' </summary>
Public Class ConnectSetting
    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' Close is reached only if Save returns without throwing.
        pc.Save()
        Me.Close()
    End Sub
End Class
