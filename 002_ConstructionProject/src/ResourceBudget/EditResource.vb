Namespace ResourceBudget
''' <summary>Edits the properties of a composite resource of a pool: name, code, unit and rate.</summary>
Public Class EditResource
    Inherits Form

    Private ReadOnly normStore As NormPool
    Private ReadOnly cr As ComplexResource
    Private ReadOnly nameBox As New TextBox With {.Dock = DockStyle.Top}
    Private ReadOnly codeBox As New TextBox With {.Dock = DockStyle.Top}
    Private ReadOnly labelBox As New TextBox With {.Dock = DockStyle.Top}
    Private ReadOnly rateBox As New TextBox With {.Dock = DockStyle.Top}

    Public Sub New(ByVal normStore As NormPool, ByVal cr As ComplexResource)
        Me.normStore = normStore
        Me.cr = cr
        Text = "Свойства ресурса"
        StartPosition = FormStartPosition.CenterParent
        Size = New Size(400, 260)
        nameBox.Text = cr.Resource.Name
        codeBox.Text = cr.Resource.Code
        labelBox.Text = cr.Resource.MaterialLabel
        rateBox.Text = cr.Resource.StandardRate.ToString()
        Dim ok As New Button With {.Text = "OK", .Dock = DockStyle.Bottom}
        Dim cancel As New Button With {.Text = "Отмена", .DialogResult = DialogResult.Cancel, .Dock = DockStyle.Bottom}
        Controls.AddRange(New Control() {rateBox, New Label With {.Text = "Ставка:", .Dock = DockStyle.Top},
                                         labelBox, New Label With {.Text = "Единица:", .Dock = DockStyle.Top},
                                         codeBox, New Label With {.Text = "Код:", .Dock = DockStyle.Top},
                                         nameBox, New Label With {.Text = "Название:", .Dock = DockStyle.Top}, ok, cancel})
        AcceptButton = ok
        CancelButton = cancel
        AddHandler ok.Click, AddressOf OkClick
    End Sub

    Private Sub OkClick(sender As Object, e As EventArgs)
        Dim name As String = nameBox.Text.Trim()
        Dim rate As Double
        If name = "" Then
            MsgBox("Название ресурса не может быть пустым") : Exit Sub
        End If
        If name <> cr.Resource.Name AndAlso normStore.ContainsResName(name) Then
            MsgBox("Ресурс с таким названием уже есть") : Exit Sub
        End If
        If Not Double.TryParse(rateBox.Text, rate) Then
            MsgBox(My.Resources.strings.MSG_NOTANUMBER) : Exit Sub
        End If
        cr.Resource.Name = name
        cr.Resource.Code = codeBox.Text.Trim()
        cr.Resource.MaterialLabel = labelBox.Text.Trim()
        cr.Resource.StandardRate = rate
        DialogResult = DialogResult.OK
        Close()
    End Sub
End Class
End Namespace
