Namespace ResourceBudget
''' <summary>Picks the resource whose code (role) another resource takes.</summary>
Public Class SelectRole
    Inherits Form

    Public ReadOnly CodedResList As New CodedResList With {.Dock = DockStyle.Fill}

    Public Sub New()
        Text = "Выбор роли"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(450, 350)
        Dim ok As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}
        Dim cancel As New Button With {.Text = "Отмена", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
        Controls.AddRange(New Control() {CodedResList, ok, cancel})
        AcceptButton = ok
        CancelButton = cancel
        AddHandler ok.Click, Sub(s, e)
                                 If CodedResList.SelectedItems.Count = 0 Then Exit Sub
                                 DialogResult = DialogResult.OK
                                 Close()
                             End Sub
    End Sub
End Class
End Namespace
