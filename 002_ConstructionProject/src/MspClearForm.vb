' Dialog for deleting published data for a project, an object or a data slice. The constructor
' embeds an MspClear grid built from the project select procedure, keyed on the "Код" column and
' given the current user's login as a credential. The radio buttons set the ApplyTo mode, which
' this form and the grid share, and refresh the grid. The Clear button takes the grid's focused
' key, asks for confirmation, then calls the matching adapter procedure while SetControlsEnabled
' hides the grid and shows a wait state.
Imports UltraXLS
Public Class MspClearForm
    Dim ugc As MspClear
    Private spAdapter As New dsMspClearTableAdapters.SPAdapter
    ''' <summary>
    ''' The grid starts in Project mode to match this initial value; the radio handlers keep the
    ''' field and the control in step afterwards.
    ''' </summary>
    Dim ApplyTo As MspClear.eApplyTo = MspClear.eApplyTo.Project
    Sub New()
        InitializeComponent()
        spAdapter.Connection = db
        spAdapter.Timeout = 0
        ' Rows(0) assumes the current-user query returns at least one row; with none, construction
        ' throws.
        Dim credentials() As KeyValuePair(Of String, String) = {
            New KeyValuePair(Of String, String)("UserLogin", CStr(DBSynch.GetCurrUserSrvData().Rows(0).Item("UserLogin")))
            }
        ugc = New MspClear("pm.Project_Select ", "Код", credentials) With {.ApplyTo = ApplyTo, .Dock = DockStyle.Fill}
        TableLayoutPanel1.Controls.Add(ugc, 0, 1)

    End Sub

    Private Sub SetControlsEnabled(ByVal Enabled As Boolean)
        ugc.Visible = Enabled
        ' While busy, the message label replaces the grid and the whole layout panel is disabled,
        ' so no second click can start another delete.
        lMsg.Visible = Not Enabled
        TableLayoutPanel1.Enabled = Enabled
        Me.Cursor = IIf(Enabled, Me.DefaultCursor, Cursors.WaitCursor)
    End Sub

    Private Sub UgcRefresh(checked As Boolean)
        ' CheckedChanged fires for both the button being unchecked and the one being checked;
        ' acting only when checked gives one refresh per switch.
        If checked Then
            If rbByProjects.Checked Then ApplyTo = MspClear.eApplyTo.Project
            If rbByTObjects.Checked Then ApplyTo = MspClear.eApplyTo.TObject
            If rbByDataSet.Checked Then ApplyTo = MspClear.eApplyTo.Document
            ugc.ApplyTo = ApplyTo
            ugc.RefreshGrid()
        End If
    End Sub
    Private Sub rbByProjects_CheckedChanged(sender As Object, e As EventArgs) Handles rbByProjects.CheckedChanged
        UgcRefresh(rbByProjects.Checked)
    End Sub

    Private Sub rbByDataSet_CheckedChanged(sender As Object, e As EventArgs) Handles rbByDataSet.CheckedChanged
        UgcRefresh(rbByDataSet.Checked)
    End Sub

    Private Sub rbByTObjects_CheckedChanged(sender As Object, e As EventArgs) Handles rbByTObjects.CheckedChanged
        UgcRefresh(rbByTObjects.Checked)
    End Sub

    Private Sub bClear_Click(sender As Object, e As EventArgs) Handles bClear.Click
        ' With no focused row there is nothing to delete, so the handler jumps straight to the
        ' end.
        Dim FocusedKey = ugc.GetFocusedKey()
        If FocusedKey Is Nothing Then
            GoTo E
        End If
        Select Case ApplyTo
            Case MspClear.eApplyTo.Project
                If MsgBox("Удалить опубликованные данные для выбранного проекта?", MsgBoxStyle.YesNo) <> vbYes Then GoTo E
                SetControlsEnabled(False)
                Try
                    ' Only the project case converts the key to a string; the object and slice
                    ' cases pass it through unchanged.
                    spAdapter.ClearProjectByCode(CStr(FocusedKey))
                    ugc.RefreshGrid()
                Finally
                    SetControlsEnabled(True)
                End Try
            Case MspClear.eApplyTo.TObject
                If MsgBox("Удалить опубликованные данные для выбранного объекта?", MsgBoxStyle.YesNo) <> vbYes Then GoTo E
                SetControlsEnabled(False)
                Try
                    spAdapter.MspClear_TObject(FocusedKey)
                    ugc.RefreshGrid()
                Finally
                    SetControlsEnabled(True)
                End Try
            Case MspClear.eApplyTo.Document
                If MsgBox("Удалить опубликованные данные для выбранного среза?", MsgBoxStyle.YesNo) <> vbYes Then GoTo E
                SetControlsEnabled(False)
                Try
                    spAdapter.MspClear_Document(FocusedKey)
                    ugc.RefreshGrid()
                Finally
                    SetControlsEnabled(True)
                End Try
        End Select
E:
    End Sub

    Private Sub bt_Cancel_Click(sender As Object, e As EventArgs) Handles bt_Cancel.Click
        Me.Close()
    End Sub

    Private Sub MspClearForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Columns are resized on load, after the constructor has already added and filled the
        ' grid.
        ugc.dgv.AutoResizeColumns()
    End Sub
End Class
