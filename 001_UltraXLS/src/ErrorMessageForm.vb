Public Class ErrorMessageForm

    Private Const CountCharInRow As Integer = 55
    Private Const CountRow As Integer = 3
    Private Const CountPixelsOfRow As Integer = 13
    ''' <summary>
    ''' Base height for a message of up to CountRow rows. New grows it, and the detail toggle
    ''' returns to it.
    ''' </summary>
    Private _heightForm As Integer = 185 - 14

    Public Sub New(ByVal ex As Exception)
        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()
        ' Добавить все инициализирующие действия после вызова InitializeComponent().

        Me.Text = My.Resources.Strings.ProjectName
        lMessage.Text = ex.Message
        tbMessageDetail.Text = ex.ToString

        Dim countRowInMessage = UBound(Split(ex.Message, vbCrLf)) 'Кол-во строк в сообщении

        If countRowInMessage > 0 Then 'Если имеется перенос строки
            Dim lines() = Split(ex.Message, vbCrLf) 'Все строки сообщения, для расчета кол-ва строк в сообщении
            For i = 0 To lines.Count - 1
                ' Starting from the break count and taking one off for every line but the last
                ' leaves the sum of wrapped rows per line. Lines of 60 and 10 chars give 1 + 1 + 1
                ' = 3.
                countRowInMessage += CalcRowCount(lines(i).Length) - IIf(i = lines.Count - 1, 0, 1) 'Для последней строки не нужно увеличивать кол-во
            Next
        Else 'Нет переноса строки
            countRowInMessage = CalcRowCount(ex.Message.Length) 'То сразу получаем кол-во строк сообщения
        End If

        'Увед. высоты формы на фактическое кол-во строк сообщения минус количество строк на которое уже увеличена форма, причем кол-во доб-ых строк не должно быть <0
        countRowInMessage -= CountRow

        If countRowInMessage > 0 Then
            ' Each row beyond CountRow adds 12 px to the form and 13 px to the message row. 5 rows
            ' give 171 + 24 = 195.
            Me._heightForm += countRowInMessage * 12
            Me.tlp.RowStyles(0).Height += (countRowInMessage * CountPixelsOfRow)
        End If

        Me.Height = Me._heightForm 'Вновь устанавливаем высоту формы
    End Sub

    Private Sub bDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDetail.Click
        If Me.tbMessageDetail.Visible Then
            Me.tbMessageDetail.Visible = False
            Me.Height = Me._heightForm
            bDetail.Image = My.Resources.Images.Expand
        Else
            Me.tbMessageDetail.Visible = True
            Me.Height = Me._heightForm + 251
            bDetail.Image = My.Resources.Images.Turn
        End If
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        Me.Close()
    End Sub

    Private Function CalcRowCount(ByVal length As Integer)
        ' Rounds up: 110 chars give 2 rows, 111 give 3, and an empty line gives 0.
        Return (length \ CountCharInRow) + IIf(length Mod CountCharInRow > 0, 1, 0)
    End Function
End Class
