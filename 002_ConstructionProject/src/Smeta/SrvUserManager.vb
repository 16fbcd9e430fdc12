Namespace Smeta
    ''' <summary>The users of the program's database server (UltraXLS users of the scheduling host), listed for review.</summary>
    Public Class SrvUserManager
        Inherits System.Windows.Forms.Form

        Private ReadOnly grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
            .AllowUserToDeleteRows = False, .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}

        Public Sub New()
            Text = "Пользователи сервера"
            Size = New Size(700, 450)
            StartPosition = FormStartPosition.CenterParent
            Controls.Add(grid)
        End Sub

        Private Sub SrvUserManager_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            grid.DataSource = UltraXLS.XlsUser.GetList(True)
        End Sub
    End Class
End Namespace
