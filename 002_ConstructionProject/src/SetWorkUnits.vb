' Asks the user to choose the project's default work units, hours or days, and applies the choice
' to pj. WorkUnitsChanged tells the caller afterwards whether a choice was applied. The caller
' must assign pj first.
Imports System.Windows.Forms

Public Class SetWorkUnits
    Public pj As Microsoft.Office.Interop.MSProject.Project
    ''' <summary>
    ''' Starts True. Cancel sets it to False, and OK sets it to True.
    ''' </summary>
    Public WorkUnitsChanged As Boolean = True
    ''' <summary>
    ''' The two buttons clear each other, so at most one stays checked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked Then
            RadioButton1.Checked = False
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked Then
            RadioButton2.Checked = False
        End If
    End Sub

    Private Sub Button2_Cancel_Click(sender As Object, e As EventArgs) Handles Button2_Cancel.Click
        WorkUnitsChanged = False
        ' The flag is set False before the confirmation, so it stays False even if the user
        ' answers Cancel and keeps the form open.
        If MsgBox(String.Format(My.Resources.DALREBEXLoc_messages.SetWorkUnits, vbCrLf), MsgBoxStyle.OkCancel) = MsgBoxResult.Ok Then ActiveForm.Close()
    End Sub

    ''' <summary>
    ''' RadioButton1 means hours; any other state, including neither checked, applies days.
    ''' </summary>
    Private Sub Button1_OK_Click(sender As Object, e As EventArgs) Handles Button1_OK.Click
        If RadioButton1.Checked Then
            pj.DefaultWorkUnits = Microsoft.Office.Interop.MSProject.PjUnit.pjHour
        Else
            pj.DefaultWorkUnits = Microsoft.Office.Interop.MSProject.PjUnit.pjDay
        End If
        WorkUnitsChanged = True
        ActiveForm.Close()
    End Sub

    Private Sub SetWorkUnits_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AutoSize = False
        AutoScaleMode = Windows.Forms.AutoScaleMode.Dpi
    End Sub
End Class
