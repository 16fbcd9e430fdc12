''' <summary>
''' The general section of SettingsControl: shows the exchange folder, which DirectoryExchange
''' changes.
''' </summary>
Public Class CommonSettings
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents tbDirectoryExchange As New System.Windows.Forms.TextBox With {.ReadOnly = True, .Dock = System.Windows.Forms.DockStyle.Top}

    Sub New()
        Controls.Add(tbDirectoryExchange)
        Controls.Add(New System.Windows.Forms.Label With {.Text = "Папка обмена:", .Dock = System.Windows.Forms.DockStyle.Top})
        tbDirectoryExchange.Text = CommonMisc.DirectoryExchange
    End Sub
End Class
