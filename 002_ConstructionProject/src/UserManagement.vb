' A form for maintaining the user list and choosing whether a default user or a per-user selected
' flag applies. The constructor loads the list and the mode flag, checks the matching radio button
' and binds the grid to the list, so add, edit and remove act on the bound list directly. The
' radio handlers store the mode and swap which checkbox column is shown. Save makes sure some user
' is marked, persists the list with the mode, hands it to SM and closes. Cancel and Escape close
' without calling SaveList.
Imports System.ComponentModel

Public Class UserManagement
    Dim userList As BindingList(Of User)
    Dim useDefaltUser As Boolean
    Public Sub New()
        InitializeComponent()
        userList = User.LoadList
        useDefaltUser = User.IsUseDefaultUser
        ' Setting Checked raises CheckedChanged when the value changes, which also runs
        ' ExchangeColumns before the grid is bound.
        If useDefaltUser Then
            rbUseDefaultUser.Checked = True
        Else
            rbUseSelectedUser.Checked = True
        End If
        dgvUserList.DataSource = userList
    End Sub
    Private Sub tsbAddUser_Click(sender As Object, e As EventArgs) Handles tsbAddUser.Click

        Dim frmUserAdding As New UserСhoice(userList)
        frmUserAdding.Text = My.Resources.strings.UserChoiceAddCaption
        frmUserAdding.bOk.Text = My.Resources.strings.UserChoiceAddButtonCaption
        ' The user is added only when the dialog returns OK.
        If frmUserAdding.ShowDialog = DialogResult.OK Then
            userList.Add(frmUserAdding.newUser)
        End If
    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        ' Commits a pending checkbox edit so the loop below sees the current values.
        dgvUserList.EndEdit()
        Dim isDefaultSeted As Boolean = False

        For Each listUser As User In userList
            If listUser.IsDefault Or listUser.IsSelected Then
                isDefaultSeted = True
                Exit For
            End If
        Next
        ' If no user is marked, the first user becomes default. For example, with three unmarked
        ' users only item 0 gets IsDefault. With an empty list, SM.CurrentUser is marked default,
        ' saved and added.
        If Not isDefaultSeted Then
            If userList.Count > 0 Then
                userList.Item(0).IsDefault = True
            Else
                SM.CurrentUser.IsDefault = True
                User.SaveCurrentUser(SM.CurrentUser)
                userList.Add(SM.CurrentUser)
            End If
        End If
        User.SaveList(userList, useDefaltUser)
        SM.UserList = userList
        Me.Close()
    End Sub

    Private Sub rbUseDefaultUser_CheckedChanged(sender As Object, e As EventArgs) Handles rbUseDefaultUser.CheckedChanged
        If rbUseDefaultUser.Checked Then
            useDefaltUser = True
            ExchangeColumns()
        End If
    End Sub

    Private Sub rbUseSelectedUser_CheckedChanged(sender As Object, e As EventArgs) Handles rbUseSelectedUser.CheckedChanged
        If rbUseSelectedUser.Checked Then
            useDefaltUser = False
            ExchangeColumns()
        End If
    End Sub
    Private Sub ExchangeColumns()
        ' Only one of the two flag columns is visible at a time, matching the current mode.
        dgvUserList.Columns(IsDefault.Name).Visible = useDefaltUser
        dgvUserList.Columns(IsSelected.Name).Visible = Not useDefaltUser
    End Sub

    Private Sub tsbRemoveUser_Click(sender As Object, e As EventArgs) Handles tsbRemoveUser.Click
        If dgvUserList.RowCount > 0 Then
            ' Exit For after Remove is required, because changing the list would break the For
            ' Each enumeration.
            For Each listUser As User In userList
                If listUser.Login = dgvUserList.CurrentRow.Cells(Login.Name).Value Then
                    ' Removing the logged-in user logs them out first.
                    If SM.CurrentUser IsNot Nothing AndAlso SM.CurrentUser.Login = listUser.Login Then
                        User.Logout()
                    End If
                    userList.Remove(listUser)
                    Exit For
                End If
            Next
        End If
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub dgvUserList_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles dgvUserList.CellEndEdit
        ' Makes the edited checkbox column exclusive. Checking row 2 unchecks any other checked
        ' row in that column. Unchecking changes nothing.
        If dgvUserList.RowCount > 0 AndAlso CBool(dgvUserList.Rows(e.RowIndex).Cells(e.ColumnIndex).Value) Then
            For Each row As DataGridViewRow In dgvUserList.Rows
                If row.Index <> e.RowIndex AndAlso CBool(row.Cells(e.ColumnIndex).Value) Then
                    row.Cells(e.ColumnIndex).Value = False
                End If
            Next
        End If
    End Sub
    Private Sub tsbEditUser_Click(sender As Object, e As EventArgs) Handles tsbEditUser.Click
        If dgvUserList.RowCount > 0 Then
            ' An index loop is used so the edited user can be replaced at the same position.
            For i As Integer = 0 To userList.Count - 1
                If userList.Item(i).Login = dgvUserList.CurrentRow.Cells(Login.Name).Value Then
                    Dim frmUserEditing As New UserСhoice
                    frmUserEditing.Text = My.Resources.strings.UserChoiceEditCaption
                    frmUserEditing.bOk.Text = My.Resources.strings.UserChoiceEditButtonCaption
                    frmUserEditing.tbLogin.Text = userList.Item(i).Login
                    If frmUserEditing.ShowDialog = DialogResult.OK Then
                        userList.Item(i) = frmUserEditing.newUser
                    End If
                    Exit For
                End If
            Next
        End If
    End Sub
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
        ' Escape is routed through the Cancel button so both close the form the same way.
        If keyData = Keys.Escape Then
            Me.bCancel.PerformClick()
            Return True
        End If
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
