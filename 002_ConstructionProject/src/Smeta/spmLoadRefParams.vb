Namespace Smeta
    ''' <summary>Parameters of loading the references of an estimate: the scale (cbScale) and the start date (dStart).</summary>
    Public Class spmLoadRefParams
        Inherits System.Windows.Forms.Form

        Friend WithEvents cbScale As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .Width = 250}
        Friend WithEvents dStart As New DateTimePicker With {.Format = DateTimePickerFormat.Short}

        Public Sub New()
            Text = "Загрузка справочников"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            MinimizeBox = False
            MaximizeBox = False
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
            Dim cancel As New Button With {.Text = "Отмена", .DialogResult = DialogResult.Cancel}
            Dim grid As New TableLayoutPanel With {.ColumnCount = 2, .AutoSize = True, .Padding = New Padding(10)}
            grid.Controls.Add(New Label With {.Text = "Шкала", .AutoSize = True}, 0, 0)
            grid.Controls.Add(cbScale, 1, 0)
            grid.Controls.Add(New Label With {.Text = "Дата начала", .AutoSize = True}, 0, 1)
            grid.Controls.Add(dStart, 1, 1)
            grid.Controls.Add(ok, 0, 2)
            grid.Controls.Add(cancel, 1, 2)
            Controls.Add(grid)
            AcceptButton = ok
            CancelButton = cancel
        End Sub
    End Class
End Namespace
