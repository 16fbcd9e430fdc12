Namespace ResourceBudget
''' <summary>
''' Picks one of the norm pools a plan uses. Items are file names, or web items read through their
''' name member.
''' </summary>
Public Class SelectPool
    Inherits Form

    Private ReadOnly names As List(Of Object)
    Private ReadOnly list As New ListBox With {.Dock = DockStyle.Fill}

    Public Sub New(ByVal poolFileNames As List(Of Object))
        names = poolFileNames
        Text = "Выбор справочника нормативов"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(450, 300)
        For Each n As Object In names
            list.Items.Add(If(TypeOf n Is String, CStr(n), CStr(n.name)))
        Next
        If list.Items.Count > 0 Then list.SelectedIndex = 0
        Dim ok As New Button With {.Text = "OK", .DialogResult = DialogResult.OK, .Dock = DockStyle.Bottom}
        Controls.AddRange(New Control() {list, ok})
        AcceptButton = ok
        AddHandler list.DoubleClick, Sub(s, e) DialogResult = DialogResult.OK
    End Sub

    ''' <summary>The chosen pool (as given); throws when none is selected.</summary>
    Public ReadOnly Property SelectedFileName As Object
        Get
            If list.SelectedIndex < 0 Then Throw New InvalidOperationException("No pool selected")
            Return names(list.SelectedIndex)
        End Get
    End Property
End Class
End Namespace
