Namespace ResourceBudget
''' <summary>
''' Edits a team: its name and its members (a resource with a quantity and a utilization in
''' percent). Added members become resources of the pool when they are not yet in it.
''' </summary>
Public Class EditTeam
    Inherits Form

    Private ReadOnly team As ResourceTeam
    Private ReadOnly resList As List(Of ResProperties)
    Private ReadOnly nameBox As New TextBox With {.Dock = DockStyle.Top}
    Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .RowHeadersVisible = False}
    Private ReadOnly resBox As New ComboBox With {.Dock = DockStyle.Top, .DropDownStyle = ComboBoxStyle.DropDownList}

    Public Sub New(ByVal team As ResourceTeam, ByVal resList As List(Of ResProperties), ByVal pool As NormPool)
        Me.team = team
        Me.resList = resList
        Text = "Команда"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(520, 420)
        nameBox.Text = team.Resource.Name
        grid.Columns.Add("ResName", "Ресурс")
        grid.Columns.Add("Quantity", "Количество")
        grid.Columns.Add("Utilization", "Загрузка, %")
        grid.Columns("ResName").ReadOnly = True
        For Each m In team.Members
            grid.Rows.Add(m.ResName, m.Quantity, m.Utilization * 100)
        Next
        For Each r In resList
            If r.Name <> team.Resource.Name Then resBox.Items.Add(r)
        Next
        Dim add As New Button With {.Text = "Добавить", .Dock = DockStyle.Top}
        Dim remove As New Button With {.Text = "Удалить", .Dock = DockStyle.Top}
        Dim ok As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}
        Dim cancel As New Button With {.Text = "Отмена", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
        Controls.AddRange(New Control() {grid, remove, add, resBox, nameBox, New Label With {.Text = "Название:", .Dock = DockStyle.Top}, ok, cancel})
        AcceptButton = ok
        CancelButton = cancel
        AddHandler add.Click, AddressOf AddClick
        AddHandler remove.Click, Sub(s, e) If grid.CurrentRow IsNot Nothing Then grid.Rows.Remove(grid.CurrentRow)
        AddHandler ok.Click, AddressOf OkClick
    End Sub

    Private Sub AddClick(sender As Object, e As EventArgs)
        Dim r = TryCast(resBox.SelectedItem, ResProperties)
        If r Is Nothing Then Exit Sub
        For Each row As DataGridViewRow In grid.Rows
            If CStr(row.Cells("ResName").Value) = r.Name Then Exit Sub
        Next
        grid.Rows.Add(r.Name, 1, 100)
    End Sub

    Private Sub OkClick(sender As Object, e As EventArgs)
        If nameBox.Text.Trim() = "" Then
            MsgBox("Название команды не может быть пустым") : Exit Sub
        End If
        Dim rows As New List(Of Tuple(Of ResProperties, Integer, Single))
        For Each row As DataGridViewRow In grid.Rows
            Dim q As Integer, u As Single
            If Not Integer.TryParse(CStr(row.Cells("Quantity").Value), q) OrElse Not Single.TryParse(CStr(row.Cells("Utilization").Value), u) Then
                MsgBox(My.Resources.strings.MSG_NOTANUMBER) : Exit Sub
            End If
            Dim name As String = CStr(row.Cells("ResName").Value)
            Dim r = resList.FirstOrDefault(Function(x) x.Name = name)
            If r Is Nothing Then r = New ResProperties("", Nothing) With {.Name = name, .Code = team.MemberByRes(name).CodeOfCR}
            rows.Add(Tuple.Create(r, q, u / 100))
        Next
        team.Resource.Name = nameBox.Text.Trim()
        For Each m In team.Members.ToList()
            team.RemoveMember(m)
        Next
        For Each t In rows
            team.AddMember(t.Item1, New TeamMember(t.Item1) With {.Quantity = t.Item2, .Utilization = t.Item3})
        Next
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
End Namespace
