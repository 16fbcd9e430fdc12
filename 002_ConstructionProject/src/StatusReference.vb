''' <summary>
''' Reference of project status codes: picks one, or takes a new one typed in. The codes are kept in
''' the shared settings ("ProjectStatuses", one per line); a new code is added to them on OK.
''' </summary>
Public Class StatusReference
    Inherits Form

    Private ReadOnly list As New ListBox With {.Dock = DockStyle.Fill}
    Private ReadOnly codeBox As New TextBox With {.Dock = DockStyle.Top}

    Public Sub New()
        Dim ok As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}
        Dim cancel As New Button With {.Text = "Отмена", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
        Controls.AddRange(New Control() {list, codeBox, ok, cancel})
        AcceptButton = ok
        CancelButton = cancel
        For Each s In Statuses()
            list.Items.Add(s)
        Next
        AddHandler list.SelectedIndexChanged, Sub(o, e) If list.SelectedItem IsNot Nothing Then codeBox.Text = CStr(list.SelectedItem)
        AddHandler list.DoubleClick, Sub(o, e) ok.PerformClick()
        AddHandler ok.Click, AddressOf OkClick
    End Sub

    Private Shared Function Statuses() As List(Of String)
        Dim text As String = If(SM.settingsStoreManager Is Nothing, String.Empty, SM.settingsStoreManager.GetItem("ProjectStatuses"))
        Return text.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(s) s.Trim()).Where(Function(s) s <> "").ToList()
    End Function

    ''' <summary>The chosen status; set it before showing to preselect the current one.</summary>
    Public Property SelectedStatus As String
        Get
            Return codeBox.Text.Trim()
        End Get
        Set(value As String)
            codeBox.Text = value
            list.SelectedItem = value
        End Set
    End Property

    Private Sub OkClick(sender As Object, e As EventArgs)
        If SelectedStatus = "" Then Exit Sub
        Dim known = Statuses()
        If Not known.Contains(SelectedStatus) AndAlso SM.settingsStoreManager IsNot Nothing Then
            known.Add(SelectedStatus)
            SM.settingsStoreManager.SetItem("ProjectStatuses", String.Join(vbCrLf, known))
            SM.settingsStoreManager.Save()
        End If
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
