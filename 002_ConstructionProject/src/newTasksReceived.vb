''' <summary>
''' Dialog asking what to do with newly received tasks. OK copies the checked radio button into the
''' public optionSelected field and closes the form, and callers read that field afterwards. If no
''' radio button is checked, the field keeps its Cancel default. On load, the inbox project path
''' from SM is displayed.
''' </summary>
Public Class newTasksReceived
    Public optionSelected As SelectedOption = SelectedOption.Cancel
    Public Enum SelectedOption
        Current
        Active
        Cancel
    End Enum

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click
        If (rb_inboxProject.Checked = True) Then
            optionSelected = SelectedOption.Current
        End If

        If (rb_ActiveProject.Checked = True) Then
            optionSelected = SelectedOption.Active
        End If

        If (rb_Cancel.Checked = True) Then
            optionSelected = SelectedOption.Cancel
        End If
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub newTasksReceived_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        inboxProject.Text = SM.inboxProjectPath
    End Sub

End Class
