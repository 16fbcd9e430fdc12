Namespace Smeta
    ''' <summary>Choice of what publishing sends to the estimate database: only what changed, or all.</summary>
    Public Class ssPublishMode
        Inherits System.Windows.Forms.Form

        Public Enum ePublishMode
            Changed
            All
        End Enum

        Private ReadOnly rbChanged As New RadioButton With {.Text = "Только измененные данные", .Checked = True, .AutoSize = True}
        Private ReadOnly rbAll As New RadioButton With {.Text = "Все данные", .AutoSize = True}

        Public Sub New()
            Text = "Публикация"
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            MinimizeBox = False
            MaximizeBox = False
            AutoSize = True
            AutoSizeMode = AutoSizeMode.GrowAndShrink
            Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK}
            Dim cancel As New Button With {.Text = "Отмена", .DialogResult = DialogResult.Cancel}
            Dim panel As New FlowLayoutPanel With {.FlowDirection = FlowDirection.TopDown, .AutoSize = True, .Padding = New Padding(10)}
            Dim buttons As New FlowLayoutPanel With {.AutoSize = True}
            buttons.Controls.AddRange({ok, cancel})
            panel.Controls.AddRange({rbChanged, rbAll, buttons})
            Controls.Add(panel)
            AcceptButton = ok
            CancelButton = cancel
        End Sub

        Public ReadOnly Property PublishMode As ePublishMode
            Get
                Return If(rbAll.Checked, ePublishMode.All, ePublishMode.Changed)
            End Get
        End Property
    End Class
End Namespace
