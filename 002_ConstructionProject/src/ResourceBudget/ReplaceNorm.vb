Namespace ResourceBudget
''' <summary>Asks which norm code to replace by which, offering the codes of the pool.</summary>
Public Class ReplaceNorm
    Inherits Form

    Private ReadOnly searchBox As New ComboBox With {.Dock = DockStyle.Top}
    Private ReadOnly replaceBox As New ComboBox With {.Dock = DockStyle.Top}

    Public Sub New(ByVal normStore As NormPool)
        Text = "Замена норматива"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(400, 170)
        Dim codes() As Object = normStore.GetCodes().ToArray()
        searchBox.Items.AddRange(codes)
        replaceBox.Items.AddRange(codes)
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
        Dim cancel As New Button With {.Text = "Отмена", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
        Controls.AddRange(New Control() {replaceBox, New Label With {.Text = "Заменить на:", .Dock = DockStyle.Top},
                                         searchBox, New Label With {.Text = "Код:", .Dock = DockStyle.Top}, ok, cancel})
        AcceptButton = ok
        CancelButton = cancel
        AddHandler ok.Click, Sub(s, e) If SearchCode = "" OrElse ReplaceCode = "" Then DialogResult = DialogResult.None
    End Sub

    Public ReadOnly Property SearchCode As String
        Get
            Return searchBox.Text.Trim()
        End Get
    End Property

    Public ReadOnly Property ReplaceCode As String
        Get
            Return replaceBox.Text.Trim()
        End Get
    End Property
End Class
End Namespace
