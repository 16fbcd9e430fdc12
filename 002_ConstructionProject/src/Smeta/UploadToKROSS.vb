Namespace Smeta
    ''' <summary>
    ''' Window of the upload of actuals to the KROSS accounting system. Its ribbon command
    ''' (SmetaSSUploadToKROSS) is never enabled, so the window offers no upload: it only closes.
    ''' </summary>
    Public Class UploadToKROSS
        Inherits System.Windows.Forms.Form

        Public Sub New()
            Text = "Выгрузка в КРОСС"
            Size = New Size(400, 150)
            StartPosition = FormStartPosition.CenterParent
            Dim close As New Button With {.Text = "Закрыть", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
            Controls.Add(close)
            CancelButton = close
        End Sub
    End Class
End Namespace
