''' <summary>
''' Asks the user to choose a starting setup and only closes without a prompt after OK or a
''' successful template pick. Each deliberate close sets isClose first, so the FormClosing handler
''' lets it through; any other close asks for confirmation.
''' </summary>
Public Class ChoiceStartSettings

    Dim isClose As Boolean = False

    Private Sub bOk_Click(sender As Object, e As EventArgs) Handles bOk.Click
        isClose = True
        Close()
    End Sub

    Private Sub ChoiceStartSettings_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If Not isClose Then
            ' Answering No cancels the close and keeps the form open.
            If MessageBox.Show(My.Resources.messages.CloseDialog_StartSettings, My.Resources.strings.TurboPlanner, MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub rbUsePMCS_Click(sender As Object, e As EventArgs) Handles rbUsePMCS.Click
        If rbUsePMCS.Checked Then
            Try
                Using f As New SelectTemplate()
                ' If template selection is cancelled or fails, the choice falls back to
                ' rbExisting, so the radio buttons never show the template option unchosen.
                If f.ShowDialog() <> DialogResult.OK Then
                    rbExisting.Checked = True
                Else
                    isClose = True
                    Close()
                End If
                End Using
            Catch ex As Exception
                ShowExtError("", ex.ToString)
                rbExisting.Checked = True
            End Try
        End If
    End Sub
End Class
