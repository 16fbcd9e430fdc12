''' <summary>
''' Editor of the database connection. The boxes start from the stored values; the owner
''' (SettingsControl, DialogueFirstRun) reads them back and stores them.
''' </summary>
Public Class DbSettings
    Sub New()
        InitializeComponent()
        tbServerName.Text = CommonMisc.ConnectServer
        tbDbName.Text = CommonMisc.ConnectDb
        tbUser.Text = CommonMisc.ConnectUser
        tbPassword.Text = CommonMisc.ConnectPwd
    End Sub
End Class
