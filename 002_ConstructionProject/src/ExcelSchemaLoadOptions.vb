''' <summary>
''' Dialog whose OK and Cancel buttons set DialogResult to match and then close, so the caller reads
''' the choice from DialogResult.
''' </summary>
Public Class ExcelSchemaLoadOptions

    Private Sub OK_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
