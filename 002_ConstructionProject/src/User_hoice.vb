' Modal dialog that collects a login and password into newUser and reports the outcome through
' DialogResult, so the caller should read newUser only after OK. Pressing Enter in either text box
' runs the same validation as the OK button.
Imports System.ComponentModel

Public Class UserСhoice
    Public newUser As New User
    ''' <summary>
    ''' Stays a new empty list unless the second constructor replaces it with the caller's list.
    ''' </summary>
    Dim userList As New BindingList(Of User)

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal userList As BindingList(Of User))
        InitializeComponent()
        Me.userList = userList
    End Sub

    Private Sub bCancel_Click(sender As Object, e As EventArgs) Handles bCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub bOk_Click(sender As Object, e As EventArgs) Handles bOk.Click
        ' An empty login stops here with a warning, leaving the dialog open and newUser unchanged.
        ' An empty password is accepted.
        If tbLogin.Text = String.Empty Then
            MessageBox.Show(String.Format("{0}: {1}", My.Resources.strings.LAB_ERROR, My.Resources.messages.DataEmpty), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        newUser.Login = tbLogin.Text
        newUser.Password = tbPassword.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub User_KeyUp(sender As Object, e As KeyEventArgs) Handles tbPassword.KeyUp, tbLogin.KeyUp
        If e.KeyCode = Keys.Enter Then bOk.PerformClick()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Process.Start("http://planner.example/")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Process.Start("http://planner.example/reg.phtml")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        Process.Start("http://planner.example/password.phtml")
    End Sub
End Class
