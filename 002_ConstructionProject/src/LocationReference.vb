''' <summary>
''' Shows locations in a grid that is built on Load and filled by UniversalGridControl. Add, Edit,
''' Delete and Refresh work on the code of the focused row. Add and Edit both open LocationEditor
''' modally, and then the grid is refreshed with the edited code reselected. Errors from these
''' actions are caught and passed to ShowExtError.
''' </summary>
Public Class LocationReference
    Public Ugc As UniversalGridControl
    Private Sub LocationReference_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Ugc is only created here, so the toolbar handlers depend on Load having run first.
        Ugc = New UniversalGridControl("pm.Location_Select ", "Код")
        Ugc.Dock = DockStyle.Fill
        AddHandler Ugc.dgv.DoubleClick, AddressOf dgvLocation_DoubleClick
        tlp.Controls.Add(Ugc, 0, 1)
    End Sub
    Private Sub tsbEdit_Click(sender As Object, e As EventArgs) Handles tsbEdit.Click
        LocationEditorShow()
    End Sub
    Private Sub dgvLocation_DoubleClick(sender As Object, e As EventArgs)
        LocationEditorShow()
    End Sub
    Private Sub LocationEditorShow(Optional isNew As Boolean = False)
        Try
            Dim cd As String = Nothing   'Код
            ' Add leaves cd as Nothing, so the editor gets no code and the focused row is not
            ' read.
            If Not isNew Then cd = Ugc.GetFocusedCode()
            Dim Dlg As New LocationEditor(cd)
            Dlg.ShowDialog()
            ' This runs whatever the dialog returned, and after Add it sets SelectedCode to
            ' Nothing.
            Ugc.SelectedCode = cd
            Ugc.RefreshGrid()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click
        Ugc.RefreshGrid()
    End Sub

    Private Sub tsbAdd_Click(sender As Object, e As EventArgs) Handles tsbAdd.Click
        LocationEditorShow(True)
    End Sub

    Private Sub tsbDelete_Click(sender As Object, e As EventArgs) Handles tsbDelete.Click
        Try
            ' The user is asked before the focused code is read, so answering No does nothing.
            If QuestionMsg(My.Resources.messages.Delete_row) = Windows.Forms.DialogResult.No Then Return
            Dim cd As String = Ugc.GetFocusedCode() 'Код
            ' If the grid has no focused code, the delete is skipped.
            If String.IsNullOrEmpty(cd) Then Return
            Dim loc As New PmLocation With {.Code = cd}
            loc.Delete()
            Ugc.RefreshGrid()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub bt_Cancel_Click(sender As Object, e As EventArgs) Handles bt_Cancel.Click
        Me.Close()
    End Sub
    Private Sub Esc_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
