Friend Class IntegrityCheck

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' The list is filled flat, one node per project, so only top-level nodes need toggling to
    ''' cover every entry.
    ''' </summary>
    Private Sub SelectAllButton_Click(sender As Object, e As EventArgs) Handles SelectAllButton.Click
        For Each node As TreeNode In corruptedProjects.Nodes
            node.Checked = True
        Next
    End Sub

    Private Sub ClearAllButton_Click(sender As Object, e As EventArgs) Handles ClearAllButton.Click
        For Each node As TreeNode In corruptedProjects.Nodes
            node.Checked = False
        Next
    End Sub

End Class
