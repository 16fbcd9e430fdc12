Namespace ResourceBudget
''' <summary>A list of resources shown with their codes; SelectedItems pairs each selected code with its resource.</summary>
Public Class CodedResList
    Inherits UserControl

    Private ReadOnly lv As New ListView With {.Dock = DockStyle.Fill, .View = View.Details, .FullRowSelect = True, .MultiSelect = False, .HideSelection = False}

    Public Sub New()
        lv.Columns.Add("Код", 120)
        lv.Columns.Add("Название", 260)
        Controls.Add(lv)
    End Sub

    Public Sub LoadResources(ByVal resources As List(Of ResProperties))
        lv.Items.Clear()
        For Each r In resources
            lv.Items.Add(New ListViewItem({r.Code, r.Name}) With {.Tag = r})
        Next
    End Sub

    Public ReadOnly Property SelectedItems As List(Of KeyValuePair(Of String, ResProperties))
        Get
            Return lv.SelectedItems.Cast(Of ListViewItem)().Select(Function(i) New KeyValuePair(Of String, ResProperties)(i.Text, CType(i.Tag, ResProperties))).ToList()
        End Get
    End Property
End Class
End Namespace
