''' <summary>
''' Dialog whose OK button simply closes the form.
''' </summary>
Friend Class ErrorDialog

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
