Namespace ResourceBudget
''' <summary>
''' Picks resources of one category (and, when given, one kind) to add to a composite resource;
''' the composite itself is not offered.
''' </summary>
Public Class SelectResources
    Inherits Form

    Private ReadOnly list As New CheckedListBox With {.Dock = DockStyle.Fill, .CheckOnClick = True}

    Public Sub New(ByVal resList As List(Of ResProperties), ByVal crName As String, ByVal category As ResProperties.Categories, ByVal kind As String)
        Text = "Выбор ресурсов"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(450, 400)
        For Each r In resList
            If r.Name = crName OrElse r.Category <> category Then Continue For
            If Not String.IsNullOrEmpty(kind) AndAlso r.Kind <> kind Then Continue For
            list.Items.Add(r)
        Next
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
        Dim cancel As New Button With {.Text = "Отмена", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
        Controls.AddRange(New Control() {list, ok, cancel})
        AcceptButton = ok
        CancelButton = cancel
    End Sub

    Public ReadOnly Property SelectedResources As List(Of ResProperties)
        Get
            Return list.CheckedItems.Cast(Of ResProperties)().ToList()
        End Get
    End Property
End Class
End Namespace
