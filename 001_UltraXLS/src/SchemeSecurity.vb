' Edits the SQL grants for a view. Init binds a grant list to the grid, and the radio buttons fill
' a checked list with user logins or role names. The add button turns each checked name into a
' grant with the current Select, Insert, Update and Delete boxes. Delete removes the current row's
' grant, and SaveGrant passes the same list to SqlGrant.Save, so Init must run first.
Imports System.ComponentModel

Public Class SchemeSecurity
    Private userList As New BindingList(Of XlsUser)
    Private roleList As New BindingList(Of XlsRole)
    Private grantList As New BindingList(Of SqlGrant)

    Sub Init(Optional grantList As BindingList(Of SqlGrant) = Nothing)
        ' With no argument, a fresh list from SqlGrant.GetNewList is used. The grid binds to this
        ' same instance, so rows added or removed here are what SaveGrant writes.
        Me.grantList = IIf(grantList Is Nothing, SqlGrant.GetNewList(), grantList)
        dgvGrants.DataSource = Me.grantList
    End Sub

    Private Sub rbCheckedChanged(sender As Object, e As EventArgs) Handles rbUser.CheckedChanged, rbRole.CheckedChanged
        ' Unchecking the "all" box first unchecks the old items, so its state never carries over
        ' to the newly loaded list.
        cbAll.Checked = False
        clbRoleUser.Items.Clear()
        If rbUser.Checked Then
            userList = XlsUser.GetList(False)
            For Each user As XlsUser In userList
                clbRoleUser.Items.Add(user.Login)
            Next
        Else
            roleList = XlsRole.GetList()
            For Each role As XlsRole In roleList
                clbRoleUser.Items.Add(role.Name)
            Next
        End If
    End Sub
    Private Sub cbAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAll.CheckedChanged
        CheckAllItems(cbAll.Checked)
    End Sub
    Private Sub CheckAllItems(ByVal check As Boolean)
        For i As Integer = 0 To clbRoleUser.Items.Count - 1
            clbRoleUser.SetItemChecked(i, check)
        Next
    End Sub

    Public Sub SaveGrant(viewName As String)
        SqlGrant.Save(grantList, viewName)
    End Sub

    Private Sub bAddGrant_Click(sender As Object, e As EventArgs) Handles bAddGrant.Click
        If clbRoleUser.CheckedItems.Count = 0 Then
            MessageBox.Show(My.Resources.Warning.SchemeSecurity_SelectRoleUser, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return
        End If

        Dim alreadyExists As New List(Of String)
        For i As Integer = 0 To clbRoleUser.CheckedItems.Count - 1
            Dim checkedUserRole As String = CType(clbRoleUser.CheckedItems(i), String)

            ' Matching is by name alone, so a user and a role with the same name count as one
            ' existing grant.
            If grantList.Where(Function(q) q.Name = checkedUserRole).Count > 0 Then
                alreadyExists.Add(checkedUserRole)
            Else
                Dim g As New SqlGrant()
                g.Name = checkedUserRole
                g.IsRole = rbRole.Checked
                g.IsUser = rbUser.Checked
                g.IsSelect = cbSelect.Checked
                g.IsInsert = cbInsert.Checked
                g.IsUpdate = cbUpdate.Checked
                g.IsDelete = cbDelete.Checked
                grantList.Add(g)
            End If
        Next
        If alreadyExists.Count > 0 Then
            Dim s As String = ""
            Dim type As String = IIf(rbUser.Checked, My.Resources.Warning.SchemeSecurity_User, My.Resources.Warning.SchemeSecurity_Role)
            For Each item As String In alreadyExists
                ' The line break goes only between entries, so two duplicates give two lines with
                ' no trailing break.
                s = s + IIf(s.Length > 0, vbCrLf, "")
                s += String.Format(My.Resources.Warning.SchemeSecurity_Exists, type, item)
            Next
            MessageBox.Show(s, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub bDelete_Click(sender As Object, e As EventArgs) Handles bDelete.Click
        If dgvGrants.CurrentRow IsNot Nothing Then
            ' Single needs exactly one grant with the row's name; the name check in
            ' bAddGrant_Click keeps that true for grants added here.
            Dim g As SqlGrant = grantList.Single(Function(q) q.Name = dgvGrants.CurrentRow.Cells(Me.colName.Name).Value)
            grantList.Remove(g)
        End If
    End Sub
End Class
