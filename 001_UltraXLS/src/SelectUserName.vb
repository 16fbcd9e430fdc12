Public Class SelectUserName

    Public Sub New()

        ' Этот вызов является обязательным для дизайнера.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова 
        ' InitializeComponent().

    End Sub

    Public Sub New(ByVal mspUserList As System.ComponentModel.BindingList(Of XlsUser))

        ' Этот вызов является обязательным для дизайнера.
        InitializeComponent()

        ' Обновляем список доступных имен
        cbNames.DataSource = mspUserList
    End Sub

    ''' <summary>
    ''' Closing a modal dialog here yields Cancel, meaning the user is not in the list.
    ''' </summary>
    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' ValueMember makes SelectedValue the chosen user's Id.
        XlsUser.SetLogin(CInt(cbNames.SelectedValue))
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
