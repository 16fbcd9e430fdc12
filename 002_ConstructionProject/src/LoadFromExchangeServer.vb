Public Class LoadFromExchangeServer

    ''' <summary>
    ''' The base form is given a TurboExchangeManager as its mail manager.
    ''' </summary>
    Public Sub New()

        ' Этот вызов является обязательным для конструктора форм Windows Form Designer.
        MyBase.New(New TurboExchangeManager())
        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        Me.InitializeComponent()

    End Sub
End Class
