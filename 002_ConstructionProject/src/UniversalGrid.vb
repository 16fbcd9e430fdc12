''' <summary>
''' A dialog around a UniversalGridControl: the grid fills the form under a toolbar to select, add,
''' edit, delete and refresh. Select or a double click confirms the focused row with OK;
''' SelectedCode then holds its code. Set before the dialog opens, SelectedCode is the row
''' focused when the grid binds.
''' </summary>
Public Class UniversalGrid
    Inherits System.Windows.Forms.Form

    Protected WithEvents Ugc As UniversalGridControl
    Protected WithEvents ToolStrip1 As New ToolStrip
    Protected WithEvents tsbSelect As New ToolStripButton("Выбрать")
    Protected WithEvents tsbAdd As New ToolStripButton("Добавить")
    Protected WithEvents tsbEdit As New ToolStripButton("Изменить")
    Protected WithEvents tsbDelete As New ToolStripButton("Удалить")
    Protected WithEvents tsbRefresh As New ToolStripButton("Обновить")

    Public Sub New(spName As String, codeField As String)
        Me.New(New UniversalGridControl(spName, codeField))
    End Sub

    Public Sub New(ugc As UniversalGridControl)
        MyBase.New()
        Me.Ugc = ugc
        Size = New Size(800, 500)
        StartPosition = FormStartPosition.CenterParent
        ToolStrip1.Items.AddRange(New ToolStripItem() {tsbSelect, tsbAdd, tsbEdit, tsbDelete, tsbRefresh})
        ugc.Dock = DockStyle.Fill
        Controls.Add(ugc)
        Controls.Add(ToolStrip1)
        AddHandler ugc.dgv.CellDoubleClick, AddressOf Dgv_CellDoubleClick
    End Sub

    Public Property SelectedCode As String
        Get
            Return CStr(Ugc.GetFocusedKey())
        End Get
        Set(value As String)
            Ugc.SelectedCode = value
        End Set
    End Property

    ''' <summary>Opens the item of the code for editing; an empty code is a new item. Does nothing here.</summary>
    Protected Overridable Sub EditItem(Code As String)
    End Sub

    ''' <summary>Deletes the item of the code. Does nothing here.</summary>
    Protected Overridable Sub DeleteItem(Code As String)
    End Sub

    Private Sub ConfirmSelection()
        If Ugc.GetFocusedKey() Is Nothing Then Return
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub tsbSelect_Click(sender As Object, e As EventArgs) Handles tsbSelect.Click
        ConfirmSelection()
    End Sub

    ''' <summary>A double click on a row selects it, or edits it where selecting is hidden.</summary>
    Private Sub Dgv_CellDoubleClick(sender As Object, e As DataGridViewCellEventArgs)
        If e.RowIndex < 0 Then Return
        If tsbSelect.Visible Then
            ConfirmSelection()
        ElseIf tsbEdit.Visible Then
            tsbEdit.PerformClick()
        End If
    End Sub

    Private Sub tsbAdd_Click(sender As Object, e As EventArgs) Handles tsbAdd.Click
        EditItem(String.Empty)
        Ugc.RefreshGrid()
    End Sub

    Private Sub tsbEdit_Click(sender As Object, e As EventArgs) Handles tsbEdit.Click
        Dim code = Ugc.GetFocusedCode()
        If String.IsNullOrEmpty(code) Then Return
        EditItem(code)
        Ugc.RefreshGrid()
    End Sub

    Private Sub tsbDelete_Click(sender As Object, e As EventArgs) Handles tsbDelete.Click
        Dim code = Ugc.GetFocusedCode()
        If String.IsNullOrEmpty(code) Then Return
        DeleteItem(code)
        Ugc.RefreshGrid()
    End Sub

    Private Sub tsbRefresh_Click(sender As Object, e As EventArgs) Handles tsbRefresh.Click
        Ugc.RefreshGrid()
    End Sub
End Class
