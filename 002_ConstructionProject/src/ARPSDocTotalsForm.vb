Friend Class ARPSDocTotalsForm
    ''' <summary>
    ''' Sets doc before the totals control loads, since it reads doc only then.
    ''' </summary>
    Public Sub New(ByVal doc As Smeta.ARPSDoc)

        ' Этот вызов является обязательным для конструктора.
        InitializeComponent()

        ' Добавьте все инициализирующие действия после вызова InitializeComponent().
        ArpsDocTotals1.doc = doc
        ArpsFieldsControl1.SmetaFilePath = SM.SmetaFilePath

    End Sub

End Class
