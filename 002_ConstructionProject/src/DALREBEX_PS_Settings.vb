Imports Microsoft.Office.Interop

''' <summary>
''' Server settings of the add-in: the authentication cookie used for the server's services (kept
''' in the add-in's registry key and read back by GetSavedCredCookies), and the creation of the
''' solution's enterprise custom fields on the active project's server, whose outcome is written
''' to LogOutput.
''' </summary>
Public Class DALREBEX_PS_Settings
    Inherits System.Windows.Forms.Form

    Private Const CookiesValueName As String = "PSCookies"

    Friend WithEvents LogOutput As New TextBox With {.Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Vertical, .Dock = DockStyle.Fill}
    Private WithEvents tbCookies As New TextBox With {.Dock = DockStyle.Fill, .UseSystemPasswordChar = True}
    Private WithEvents bSave As New Button With {.Text = "Сохранить", .AutoSize = True}
    Private WithEvents bCreateFields As New Button With {.Text = "Создать корпоративные поля", .AutoSize = True}

    Public Sub New()
        Size = New Size(600, 400)
        StartPosition = FormStartPosition.CenterParent
        Dim top As New TableLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .ColumnCount = 4}
        top.Controls.Add(New Label With {.Text = "Cookie", .AutoSize = True, .Anchor = AnchorStyles.Left}, 0, 0)
        top.Controls.Add(tbCookies, 1, 0)
        top.Controls.Add(bSave, 2, 0)
        top.Controls.Add(bCreateFields, 3, 0)
        top.ColumnStyles.Add(New ColumnStyle(SizeType.AutoSize))
        top.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100))
        Controls.Add(LogOutput)
        Controls.Add(top)
        tbCookies.Text = ReadSavedCookies()
    End Sub

    Private Shared Function ReadSavedCookies() As String
        Return CStr(My.Computer.Registry.GetValue(TPRegistry.appRegistryKey, CookiesValueName, String.Empty))
    End Function

    ''' <summary>Takes the saved cookie for the server's services when one is saved.</summary>
    Public Shared Sub GetSavedCredCookies()
        Dim saved = ReadSavedCookies()
        If Not String.IsNullOrEmpty(saved) Then PServer.CSOM.Cookies = saved
    End Sub

    Private Sub bSave_Click(sender As Object, e As EventArgs) Handles bSave.Click
        My.Computer.Registry.SetValue(TPRegistry.appRegistryKey, CookiesValueName, tbCookies.Text)
        PServer.CSOM.Cookies = tbCookies.Text
    End Sub

    ''' <summary>Creates the missing enterprise fields on the active project's server; needs a server project.</summary>
    Private Sub bCreateFields_Click(sender As Object, e As EventArgs) Handles bCreateFields.Click
        Dim pj As MSProject.Project = PPInterop.application.ActiveProject
        If pj Is Nothing OrElse String.IsNullOrEmpty(pj.ServerURL) Then
            LogOutput.AppendText(My.Resources.DALREBEXLoc_messages.PS_Settings_noUser & vbCrLf)
            Return
        End If
        Cursor = Cursors.WaitCursor
        Try
            Dim setUp As New DALREBEX_PS_SetUp
            setUp.AddCF(pj)
        Catch ex As UnauthorizedAccessException
            LogOutput.AppendText(My.Resources.DALREBEXLoc_messages.PS_Settings_NotEnoughPermissions & vbCrLf)
        Catch ex As Exception
            LogOutput.AppendText(ex.Message & vbCrLf)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub
End Class
