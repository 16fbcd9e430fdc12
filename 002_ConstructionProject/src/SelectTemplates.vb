''' <summary>
''' Dialog for choosing templates from a checked list: the two bulk buttons check or uncheck every
''' entry in TemplatesList, and OK or Cancel set DialogResult before closing. Callers test
''' DialogResult and then read which TemplatesList items are checked.
''' </summary>
Friend Class SelectTemplates

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SelectAllButton_Click(sender As System.Object, e As System.EventArgs) Handles SelectAllButton.Click
        For i As Integer = 0 To TemplatesList.Items.Count - 1
            TemplatesList.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub DeselectAllButton_Click(sender As System.Object, e As System.EventArgs) Handles DeselectAllButton.Click
        For i As Integer = 0 To TemplatesList.Items.Count - 1
            TemplatesList.SetItemChecked(i, False)
        Next
    End Sub

End Class
