''' <summary>
''' Error dialog where OK closes it and Details shows or hides an extra details area.
''' </summary>
Friend Class ExtError

    Private Sub DetailsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailsButton.Click
        ErrDetails.Visible = Not ErrDetails.Visible
        ' Row count follows visibility: 3 rows with details shown, 2 without.
        TableLayoutPanel1.RowCount = 2 + IIf(ErrDetails.Visible, 1, 0)
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub
End Class
