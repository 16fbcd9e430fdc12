<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DbSettings
    Inherits System.Windows.Forms.UserControl

    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.tbServerName = New System.Windows.Forms.TextBox()
        Me.tbDbName = New System.Windows.Forms.TextBox()
        Me.tbUser = New System.Windows.Forms.TextBox()
        Me.tbPassword = New System.Windows.Forms.TextBox()
        Me.tbPassword.UseSystemPasswordChar = True
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 200.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Dim row As Integer = 0
        For Each pair In {("Сервер:", tbServerName), ("База данных:", tbDbName), ("Пользователь (пусто - Windows):", tbUser), ("Пароль:", tbPassword)}
            Dim lbl As New System.Windows.Forms.Label With {.Text = pair.Item1, .AutoSize = True, .Dock = System.Windows.Forms.DockStyle.Fill, .TextAlign = System.Drawing.ContentAlignment.MiddleLeft}
            pair.Item2.Dock = System.Windows.Forms.DockStyle.Fill
            Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 27.0!))
            Me.TableLayoutPanel1.Controls.Add(lbl, 0, row)
            Me.TableLayoutPanel1.Controls.Add(pair.Item2, 1, row)
            row += 1
        Next
        Me.TableLayoutPanel1.RowCount = row
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "DbSettings"
        Me.Size = New System.Drawing.Size(537, 112)
    End Sub

    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents tbServerName As System.Windows.Forms.TextBox
    Friend WithEvents tbDbName As System.Windows.Forms.TextBox
    Friend WithEvents tbUser As System.Windows.Forms.TextBox
    Friend WithEvents tbPassword As System.Windows.Forms.TextBox
End Class
