''' <summary>
''' Dialog that collects a user's full name, optionally prefilled, and hands it to XlsUser.SetName;
''' it closes with OK only for a non-empty name that SetName accepts, otherwise it shows a message
''' and stays open.
''' </summary>
Public Class SetUserName


    Public Sub New(Optional ByVal userName = "")

        ' Этот вызов является обязательным для дизайнера.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова 
        ' InitializeComponent().
        tbUserName.Text = userName
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        If String.IsNullOrEmpty(tbUserName.Text) Then
            MessageBox.Show(String.Format(My.Resources.Warning.FieldEmpty, "ФИО пользователя"), My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Any non-empty returned text is treated as an error message; empty or Nothing means
        ' success.
        Dim messageError = XlsUser.SetName(tbUserName.Text)
        If Not String.IsNullOrEmpty(messageError) Then
            MessageBox.Show(messageError, My.Resources.Strings.ProjectName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub
End Class
