' Settings page that shows the build string on load; success marks it loaded, any failure opens an
' error dialog.
Imports ixlemex

Public Class AboutProgramControl

    Public Sub New()

        ' Этот вызов является обязательным для конструктора форм.
        InitializeComponent()

    End Sub

    Public Overrides Sub LoadSettings()
        Try

            tbBild.Text = BuildInfo.Build

            IsSettingsLoaded = True

        Catch exp As Exception
            ixlemex.Misc.ShowErrorDialog(exp.ToString)
        End Try
    End Sub

End Class
