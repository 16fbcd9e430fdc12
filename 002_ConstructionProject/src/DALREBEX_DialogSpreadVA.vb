''' <summary>
''' Modal dialog that parses the entered text as a non-negative Decimal into NewCostOUT and closes
''' with OK. Unparsable or negative input shows a message and keeps the dialog open, while Cancel
''' closes it with Cancel.
''' </summary>
Public Class DALREBEX_DialogSpreadVA

    Public NewCostOUT As Decimal        'Присвоение нового значения

    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        If Decimal.TryParse(TextBox1_NewCostOUT.Text, NewCostOUT) AndAlso NewCostOUT >= 0 Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Else
            MsgBox(My.Resources.DALREBEXLoc_messages.NotFormat_Cost, MsgBoxStyle.Exclamation)
        End If

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

End Class
