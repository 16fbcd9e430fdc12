''' <summary>
''' Shows a grid of resource kinds built from "pm.ResourceKind_Select " and keyed by the "Код"
''' column, and sends toolbar and double-click actions either to a modal editor or to deletion. Add,
''' edit and double-click all go through ResKindEditorShow, which opens ResourceKindEditor with the
''' focused code, or with Nothing for a new record, and then reloads the grid. Delete asks for
''' confirmation, builds a PmResourceKind that holds only the code and calls Delete on it. Ugc is
''' only created in Load, so every handler that uses it depends on Load having run first.
''' </summary>
Public Class ResourceKindReference
    Public Ugc As UniversalGridControl

    Private Sub ResourceKindReference_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid is built here at run time, so Ugc stays Nothing until the form has loaded.
        Ugc = New UniversalGridControl("pm.ResourceKind_Select ", "Код")
        Ugc.Dock = DockStyle.Fill
        AddHandler Ugc.dgv.DoubleClick, AddressOf dgvResKind_DoubleClick
        tlp.Controls.Add(Ugc, 0, 1)
    End Sub

    Private Sub tsbEdit_Click(sender As Object, e As EventArgs) Handles tsbEdit.Click
        ResKindEditorShow()
    End Sub

    Private Sub dgvResKind_DoubleClick(sender As Object, e As EventArgs)
        ResKindEditorShow()
    End Sub

    ''' <summary>
    ''' After the dialog closes, the grid reloads and the edited code is put back as the selection;
    ''' for a new record that code is Nothing.
    ''' </summary>
    Private Sub ResKindEditorShow(Optional isNew As Boolean = False)
        Try
            Dim code As String = Nothing

            If Not isNew Then
                code = Ugc.GetFocusedCode()
            End If

            Using resKindEditor As New ResourceKindEditor(code)
                resKindEditor.ShowDialog()
            End Using

            Ugc.SelectedCode = code
            Ugc.RefreshGrid()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click
        Ugc.RefreshGrid()
    End Sub

    Private Sub tsbAdd_Click(sender As Object, e As EventArgs) Handles tsbAdd.Click
        ResKindEditorShow(True)
    End Sub

    Private Sub tsbDelete_Click(sender As Object, e As EventArgs) Handles tsbDelete.Click
        Try
            If (QuestionMsg((My.Resources.messages.Delete_row)) = DialogResult.No) Then Return
            Dim code As String = Ugc.GetFocusedCode()
            ' If nothing is focused, this returns silently even though the user has already
            ' confirmed the deletion.
            If (String.IsNullOrEmpty(code)) Then Return
            Dim resKindDeleting = New PmResourceKind With {.Code = code}
            resKindDeleting.Delete()
            Ugc.RefreshGrid()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub Esc_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        If (e.KeyCode = Keys.Escape) Then Close()
    End Sub

    Private Sub bt_Cancel_Click(sender As Object, e As EventArgs) Handles bt_Cancel.Click
        Close()
    End Sub
End Class
