''' <summary>
''' Lists scales in a UniversalGridControl that is created in Load from "pm.Scale_Select " and the
''' key column "Код". Add, Edit and a grid double-click all open ScaleEditor as a modal dialog,
''' passing Nothing for a new scale or the focused code otherwise. After the dialog closes, the grid
''' reselects that code and reloads. Delete asks for confirmation, builds a PmScale that holds only
''' the focused code and calls Delete on it.
''' </summary>
Public Class ScaleReference

    ''' <summary>
    ''' Stays Nothing until Load runs, and every toolbar handler dereferences it.
    ''' </summary>
    Public Ugc As UniversalGridControl

    Private Sub ScaleReference_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Ugc = New UniversalGridControl("pm.Scale_Select ", "Код")
        Ugc.Dock = DockStyle.Fill
        ' The grid is created at run time, so its DoubleClick is attached with AddHandler instead
        ' of a Handles clause.
        AddHandler Ugc.dgv.DoubleClick, AddressOf dgvScale_DoubleClick
        tlp.Controls.Add(Ugc, 0, 1)
    End Sub

    Private Sub tsbEdit_Click(sender As System.Object, e As System.EventArgs) Handles tsbEdit.Click
        ScaleEditorShow()
    End Sub

    Private Sub dgvScale_DoubleClick(sender As Object, e As EventArgs)
        ScaleEditorShow()
    End Sub

    '** Основная форма
    Private Sub ScaleEditorShow(Optional isNew As Boolean = False)
        Try
            Dim curScaleCode As String = Nothing
            If Not (isNew) Then
                curScaleCode = Ugc.GetFocusedCode
            End If
            ' A Nothing code is how ScaleEditor is opened for a new scale.
            Dim editor As New ScaleEditor(curScaleCode)
            editor.ShowDialog()
            ' After adding a scale, curScaleCode is still Nothing, so no particular row is
            ' requested for reselection.
            Ugc.SelectedCode = curScaleCode
            Ugc.RefreshGrid()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try

    End Sub


    Private Sub tsbRefresh_Click(sender As System.Object, e As System.EventArgs) Handles tsbRefresh.Click
        Ugc.RefreshGrid()
    End Sub

    Private Sub tsbAdd_Click(sender As System.Object, e As System.EventArgs) Handles tsbAdd.Click
        ScaleEditorShow(True)
    End Sub

    Private Sub tsbDelete_Click(sender As System.Object, e As System.EventArgs) Handles tsbDelete.Click
        Try
            ' Only a No answer stops the delete. Any other dialog result goes ahead.
            If (Misc.QuestionMsg(My.Resources.messages.Delete_row) = System.Windows.Forms.DialogResult.No) Then Return
            Dim currentCode = Ugc.GetFocusedCode
            ' Without a focused row there is nothing to delete, so the method returns quietly.
            If (String.IsNullOrEmpty(currentCode)) Then Return
            Dim scaleItem As New PmScale()
            scaleItem.Code = currentCode
            scaleItem.Delete()
            Ugc.RefreshGrid()
        Catch ex As Exception
            Misc.ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub bt_Cancel_Click(sender As System.Object, e As System.EventArgs) Handles bt_Cancel.Click
        Me.Close()
    End Sub

    Private Sub Esc_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.Escape) Then Me.Close()
    End Sub

End Class
