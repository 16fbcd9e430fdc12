''' <summary>
''' Dialog that shows a connection error passed to its constructor and lets the user retry the web
''' service check, switch to local mode, or expand the error details.
''' </summary>
Public Class LocalMode

    Public Sub New(ByVal ex As String)
        InitializeComponent()
        tb_error.Text = ex
    End Sub

    Private Sub btn_more_Click(sender As Object, e As EventArgs) Handles btn_more.Click
        ' Toggles the details box: the taller height (267) makes room for the error text, and the
        ' shorter one (135) hides it. The width stays at 585.
        tb_error.Visible = Not tb_error.Visible
        If tb_error.Visible Then
            Me.Size = New System.Drawing.Size(585, 267)
        Else
            Me.Size = New System.Drawing.Size(585, 135)
        End If
    End Sub

    Private Sub btn_localMode_Click(sender As Object, e As EventArgs) Handles btn_localMode.Click
        SM.UseLocalMode = True
        Me.Close()
    End Sub
    Private Sub btn_tryAgain_Click(sender As Object, e As EventArgs) Handles btn_tryAgain.Click
        If ConstructionProject.WebServiceManager.CheckWebService Then
            MsgBox("Подключение удалось")
            Me.Close()
        Else
            MsgBox("Не удается подключиться")
        End If

    End Sub
End Class
