' Dialog logic for choosing fields: OK commits through EditShema, and the other handlers narrow
' the fieldsView list. Each field-type handler rebuilds the whole RowFilter from its Type value.
' Unless showROFields is checked, that handler also appends an Access='R/W' clause. Toggling
' showROFields edits whatever filter is current rather than rebuilding it, so both sets of
' handlers depend on the exact filter text the others write.
Imports System.Data.SqlClient

Partial Public Class CreateExcelSchema
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The dialog closes with OK only when EditShema returns True; on False it stays open so the
    ''' user can keep editing.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click


        If EditShema() Then
            Me.DialogResult = System.Windows.Forms.DialogResult.OK
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Cancel closes without calling EditShema.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub fieldType_Percent_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Percent.CheckedChanged
        ' With showROFields unchecked the filter becomes "Type='Percent' and Access='R/W'"; with
        ' it checked, just "Type='Percent'".
        fieldsView.RowFilter = "Type='Percent'" + IIf(showROFields.Checked, "", " and Access='R/W'")
    End Sub

    Private Sub fieldType_Cost_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Cost.CheckedChanged
        fieldsView.RowFilter = "Type='Cost'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    Private Sub fieldType_Duration_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Duration.CheckedChanged
        fieldsView.RowFilter = "Type='Duration'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub
    Private Sub fieldType_Date_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Date.CheckedChanged
        fieldsView.RowFilter = "Type='Date'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub
    Private Sub fieldType_Start_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Start.CheckedChanged
        fieldsView.RowFilter = "Type='Start'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub
    Private Sub fieldType_Finish_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Finish.CheckedChanged
        fieldsView.RowFilter = "Type='Finish'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub
    Private Sub fieldType_Text_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Text.CheckedChanged
        fieldsView.RowFilter = "Type='Text'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub
    Private Sub fieldType_Flag_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Flag.CheckedChanged
        fieldsView.RowFilter = "Type='Flag'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub
    Private Sub fieldType_OutlineCode_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_OutlineCode.CheckedChanged
        fieldsView.RowFilter = "Type='OutlineCode'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub
    Private Sub fieldType_Number_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Number.CheckedChanged
        fieldsView.RowFilter = "Type='Number'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub
    Private Sub fieldType_Other_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Other.CheckedChanged
        ' The Other choice matches rows whose Type is empty.
        fieldsView.RowFilter = "Type=''" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub
    Private Sub fieldType_All_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_All.CheckedChanged
        ' All drops the type clause, so the filter is either empty, showing every row, or just
        ' "Access='R/W'", with no leading " and ".
        fieldsView.RowFilter = IIf(showROFields.Checked, "", "Access='R/W'").ToString + ""
    End Sub
    Private Sub fieldType_Work_CheckedChanged(sender As Object, e As EventArgs) Handles fieldType_Work.CheckedChanged
        fieldsView.RowFilter = "Type='Work'" + IIf(showROFields.Checked, "", " and Access='R/W'").ToString
    End Sub

    ''' <summary>
    ''' This relies on the exact " and " and "Access='R/W'" text the type handlers write, since it
    ''' patches the current filter instead of rebuilding it.
    ''' </summary>
    Private Sub showROFields_CheckedChanged(sender As Object, e As EventArgs) Handles showROFields.CheckedChanged

        Dim s As String = fieldsView.RowFilter
        If showROFields.Checked = True Then
            ' Checked: "Type='Cost' and Access='R/W'" loses " and " and then the Access clause,
            ' leaving "Type='Cost'"; "Access='R/W'" alone becomes empty.
            s = s.Replace(" and ", "")
            s = s.Replace("Access='R/W'", "")
        Else
            ' Unchecked: " and " is added only before a non-empty filter, so "" becomes
            ' "Access='R/W'" and "Type='Flag'" becomes "Type='Flag' and Access='R/W'".
            s += IIf(s = "", "", " and ").ToString + "Access='R/W'"

        End If
        fieldsView.RowFilter = s


    End Sub

End Class
