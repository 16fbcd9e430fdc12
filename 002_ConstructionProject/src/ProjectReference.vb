' A form that shows the current user's projects in a grid and lets them add, edit, delete, refresh
' or open the selected project in MS Project. On load it reads the current user's server data and
' closes if none comes back. Otherwise it builds a UniversalGridControl from "pm.Project_Select",
' passing that user's login, and places it in row 1 of tlp. Every action after that reads the
' focused row's code or cells from Ugc, so the grid must exist before any button is used.
Imports Constructor.Model

Public Class ProjectReference
    Public Ugc As UniversalGridControl

    Private Sub ProjectReference_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' KeyPreview lets the form's KeyDown handler see Escape even while the grid has focus.
        Me.KeyPreview = True
        Dim user = DBSynch.GetCurrUserSrvData()
        ' With no user rows the form closes before Ugc is created, so Ugc stays Nothing.
        If user Is Nothing OrElse user.Rows.Count = 0 Then
            Me.Close()
            Exit Sub
        End If

        ' Only the first row's UserLogin is passed as the grid's single parameter.
        Dim prms As KeyValuePair(Of String, String)() = {
            New KeyValuePair(Of String, String)("UserLogin", CStr(DBSynch.GetCurrUserSrvData().Rows(0)("UserLogin")))
        }

        Ugc = New UniversalGridControl("pm.Project_Select", "Код", prms) With {.Dock = DockStyle.Fill}
        AddHandler Ugc.dgv.DoubleClick, AddressOf dgvProject_DoubleClick

        tlp.Controls.Add(Ugc, 0, 1)
        Ugc.dgv.AutoResizeColumns()
    End Sub

    Private Sub tsbEdit_Click(sender As Object, e As EventArgs) Handles tsbEdit.Click
        ProjectEditorShow()
    End Sub

    Private Sub dgvProject_DoubleClick(sender As Object, e As EventArgs)
        ProjectEditorShow()
    End Sub

    Private Sub ProjectEditorShow(Optional isNew As Boolean = False)
        Try
            Dim sel_code As String = Nothing
            ' For a new project sel_code stays Nothing, so the editor gets no code to load.
            If Not isNew Then sel_code = Ugc.GetFocusedCode()
            Using prj_editor As ProjectEditor = New ProjectEditor(sel_code)
                prj_editor.openFrom = ProjectEditor.OpenedFrom.Reference
                prj_editor.ShowDialog()
            End Using

            ' The code is set before the refresh, so the edited row can be selected again
            ' afterwards.
            Ugc.SelectedCode = sel_code
            Ugc.RefreshGrid()

        Catch ex As Exception
            Misc.ShowExtError(String.Empty, ex.ToString())
        End Try
    End Sub

    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click
        Ugc.RefreshGrid()
    End Sub

    Private Sub tsbAdd_Click(sender As Object, e As EventArgs) Handles tsbAdd.Click
        ProjectEditorShow(isNew:=True)
    End Sub

    Private Sub tsbDelete_Click(sender As Object, e As EventArgs) Handles tsbDelete.Click
        Try
            If Misc.QuestionMsg(My.Resources.messages.Delete_row) = DialogResult.No Then Exit Sub

            Dim contractCode As String = Ugc.GetFocusedCode()
            ' This check comes after the confirmation prompt, so with no focused row the user is
            ' asked first and then nothing is deleted.
            If String.IsNullOrEmpty(contractCode) Then Exit Sub

            Dim contract As PmProject = New PmProject With {
                .Code = contractCode
            }

            contract.Delete()
            Ugc.RefreshGrid()
            Ugc.dgv.AutoResizeColumns()

        Catch ex As Exception
            Misc.ShowExtError(String.Empty, ex.ToString())
        End Try
    End Sub

    Private Sub Esc_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode <> Keys.Escape Then Exit Sub
        Me.Close()
    End Sub

    Private Sub bt_Exit_Click(sender As Object, e As EventArgs) Handles bt_Exit.Click
        Me.Close()
    End Sub

    Private Sub tsOpenPj_Click(sender As Object, e As EventArgs) Handles tsOpenPj.Click
        Try
            Dim currentRow As DataGridViewRow = Me.Ugc.dgv.CurrentRow
            If currentRow Is Nothing Then
                Exit Sub
            Else
                ' The path is read by position, from cell index 3, so reordering the grid's
                ' columns would pass a different value to FileOpenEx.
                Dim fullPath As Object = currentRow.Cells(3).Value
                CType(PPInterop.application, Microsoft.Office.Interop.MSProject._MSProject).FileOpenEx(fullPath)
            End If
        Catch ex As Exception
            ' Errors here are logged and shown to the user.
            GlobalLogger.Log(String.Format("ERROR openning project --> {0}", ex.Message), String.Format("{0}.{1}", System.Reflection.MethodBase.GetCurrentMethod().DeclaringType.ToString(), System.Reflection.MethodBase.GetCurrentMethod().Name), GlobalLogger.Messages.LogLevel.Err, Nothing)
            Misc.ShowExtError(String.Empty, ex.ToString())
        End Try
    End Sub

End Class
