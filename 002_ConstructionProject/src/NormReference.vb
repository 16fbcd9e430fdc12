''' <summary>
''' Lists norms in a grid bound to the "pm.Norm_Select" source, keyed by "Код", and lets the user
''' add, edit, delete or refresh them. Adding and editing open a modal NormEditor; afterwards the
''' grid reloads and tries to refocus the edited code. When constructed with isShowSelect, a select
''' button appears. That button, or a double-click, closes the form with OK if a row is focused,
''' leaving the choice in the public Ugc grid.
''' </summary>
Public Class NormReference
    Public Ugc As New UniversalGridControl("pm.Norm_Select", "Код")
    Public Sub New(Optional isShowSelect As Boolean = False)
        InitializeComponent()
        tsSep.Visible = isShowSelect
        tsbSelect.Visible = isShowSelect
    End Sub
    Private Sub NormReference_Load(sender As Object, e As EventArgs) Handles Me.Load
        Ugc.Dock = DockStyle.Fill
        ' The grid is created in code rather than by the designer, so its double-click handler is
        ' attached here instead of through Handles.
        AddHandler Ugc.dgv.DoubleClick, AddressOf dgvNorm_DoubleClick
        tlp.Controls.Add(Ugc, 0, 1)
    End Sub

    Private Sub tsbEdit_Click(sender As Object, e As EventArgs) Handles tsbEdit.Click
        NormEditorShow()
    End Sub
    Private Sub dgvNorm_DoubleClick(sender As Object, e As EventArgs)
        ' In select mode, a double-click picks the row instead of opening the editor.
        If tsbSelect.Visible Then
            tsbSelect_Click(sender, e)
            Return
        End If
        NormEditorShow()
    End Sub
    Private Sub NormEditorShow(Optional isNew As Boolean = False)
        Try
            Dim ID As String = Nothing
            ' For a new norm, ID stays Nothing, so the refresh afterwards has no code to refocus.
            If Not isNew Then
                ID = Ugc.GetFocusedCode
            End If
            Using NE = New NormEditor(ID)
                NE.ShowDialog()
            End Using
            Ugc.SelectedCode = ID
            Ugc.RefreshGrid()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub
    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click
        Ugc.RefreshGrid()
    End Sub

    Private Sub tsbAdd_Click(sender As Object, e As EventArgs) Handles tsbAdd.Click
        NormEditorShow(True)
    End Sub

    Private Sub tsbDelete_Click(sender As Object, e As EventArgs) Handles tsbDelete.Click
        Try
            If QuestionMsg(My.Resources.messages.Delete_row) = Windows.Forms.DialogResult.No Then Return
            Dim Code As String = Ugc.GetFocusedCode
            ' If no row is focused, the code is empty or Nothing and nothing is deleted, even
            ' after the user confirms.
            If String.IsNullOrEmpty(Code) Then Return
            Dim PN = New PmNorm With {.Code = Code}
            PN.Delete()
            Ugc.RefreshGrid()
        Catch ex As Exception
            ShowExtError("", ex.ToString)
        End Try
    End Sub

    Private Sub tsbSelect_Click(sender As Object, e As EventArgs) Handles tsbSelect.Click
        ' OK is returned only when a row is focused; otherwise the form stays open.
        If Not String.IsNullOrEmpty(Ugc.GetFocusedCode) Then
            Me.DialogResult = DialogResult.OK
            Me.Close()
        End If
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
