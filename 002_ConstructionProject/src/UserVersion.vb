' Shows a grid of user logins, names, companies and versions fetched from a web service.
' UpdateVersionList runs on load, on refresh and whenever a filter changes. The two toolbar
' toggles work as a pair: clicking the unchecked one checks it, unchecks the other and reloads.
Imports System.Data

Public Class UserVersion
    Private Sub UserVersion_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UpdateVersionList()
    End Sub

    ''' <summary>
    ''' The service returns a string array: element 0 is a status, and on success elements 1 to 4
    ''' hold logins, names, companies and versions, each joined by "::".
    ''' </summary>
    Private Sub UpdateVersionList()
        Dim sts() As String
        Try
            ' The client is disposed before parsing, because only the returned array is needed
            ' afterwards.
            Using myService As New microsoftproject.ProjectControllerPortTypeClient

                If tsbAllUsers.Checked Then
                    sts = myService.UserVersion_SelectAll(SM.CurrentUser.SID)
                Else
                    sts = myService.UserVersion_SelectCurrent(SM.CurrentUser.SID)
                End If
            End Using

            ' The string status is converted for comparison, so "1" matches Case 1. Any status
            ' other than 0 or 1 does nothing.
            Select Case sts(0)
                Case 1
                    If sts(1).Length = 0 Then
                        ' An empty login list exits early, leaving whatever the grid showed
                        ' before.
                        Exit Sub
                    End If

                    Dim sep() As String = New String() {"::"}
                    ' "a::b" splits into {"a","b"}. Rows pair the lists by index, so a shorter
                    ' list throws and ends in the Catch below.
                    Dim sLogin() As String = sts(1).Split(sep, StringSplitOptions.None)
                    Dim sName() As String = sts(2).Split(sep, StringSplitOptions.None)
                    Dim sCompany() As String = sts(3).Split(sep, StringSplitOptions.None)
                    Dim sVersion() As String = sts(4).Split(sep, StringSplitOptions.None)

                    Dim dtTable As New DataTable
                    dtTable.Columns.Add("login", Type.GetType("System.String"))
                    dtTable.Columns.Add("name", Type.GetType("System.String"))
                    dtTable.Columns.Add("company", Type.GetType("System.String"))
                    dtTable.Columns.Add("version", Type.GetType("System.String"))

                    For i As Integer = 0 To sLogin.Length - 1
                        dtTable.Rows.Add(sLogin(i), sName(i), sCompany(i), sVersion(i))
                    Next

                    dgvVersion.DataSource = dtTable

                Case 0
                    ' On failure, element 1 carries the error text that is passed to ShowError.
                    MessageBox.Show(WebServiceManager.ShowError(sts(1), False), My.Resources.strings.TurboPlanner, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Select
        Catch ex As Exception
            ' This catches service and connection failures as well as parsing errors.
            Misc.ShowExtError(ex.Message, ex.ToString())
        End Try
    End Sub

    Private Sub tsbAllUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbAllUsers.Click
        ' Clicking the toggle that is already checked does nothing, which avoids a needless
        ' reload.
        If tsbAllUsers.Checked = False Then
            tsbAllUsers.Checked = True
            tsbCurrentUsers.Checked = False
            UpdateVersionList()
        End If
    End Sub

    Private Sub tsbCurrentUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbCurrentUsers.Click
        If tsbCurrentUsers.Checked = False Then
            tsbAllUsers.Checked = False
            tsbCurrentUsers.Checked = True
            UpdateVersionList()
        End If
    End Sub


    Private Sub tsbRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbRefresh.Click
        UpdateVersionList()
    End Sub
End Class
