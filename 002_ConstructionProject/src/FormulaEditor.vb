' Dialog for editing a formula: the chosen field name is added to the formula text in square
' brackets, OK and Cancel set DialogResult before closing, and Escape runs the Cancel button's
' click.
Partial Public Class FormulaEditor

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub CancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CnlButton.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub addFieldButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addFieldButton.Click
        If Not String.IsNullOrEmpty(Me.fieldList.Text) Then
            ' The text always goes at the end of the formula, not at the caret; selecting Cost,
            ' for example, adds [Cost].
            Me.formulaText.Text += String.Format("[{0}]", Me.fieldList.Text)
        End If
    End Sub

    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If (keyData = Keys.Escape) Then
            Me.CnlButton.PerformClick()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)

    End Function

End Class
