Imports ConstructionProject.Smeta

Namespace Smeta
''' <summary>Сохраняет смету Арпс в БД</summary>
Friend MustInherit Class Saver
    ''' <summary>
    ''' Subclasses store one estimate and its comments, chapters, positions, resources, coefficients
    ''' and limits. AddSmeta returns the database id of the new estimate. The other Add methods take
    ''' the estimate number SmetaNo to tie each record to its estimate. Connection is typed as
    ''' Object, so callers must cast it to the connection type of the subclass.
    ''' </summary>
    Public MustOverride ReadOnly Property Connection() As Object
    ''' <summary>Добавляет в БД смету с легендой стандарта</summary>
    ''' <param name="smeta">смета сохраняется в БД</param>
    ''' <param name="stdId">Шифр, номер документа: строка легенда стандарта с формой документа и кодом стандарта.
    ''' Необязательная строка
    ''' </param>
    ''' <returns>Код сметы в БД</returns>
    Public MustOverride Function AddSmeta(smeta As ARPS.DocumentID, stdId As ARPS.StdID) As Integer

    ''' <summary>Добавить Преамбулу\примечание в сметe Арпс</summary>
    ''' <param name="SmetaNo">Номер Сметы или Локального сметного расчёта, к которому принадлежит комментарий</param>
    ''' <param name="comment">Строка преамбулы\примечания в смете Арпс</param>
    Public MustOverride Sub AddComment(ByVal SmetaNo As String, ByVal comment As ARPS.Comment)

    ''' <summary>Добавить Описание раздела сметы</summary>
    ''' <param name="SmetaNo">Номер Сметы или Локального сметного расчёта, к которому принадлежит глава</param>
    ''' <param name="chapter">Строка с описанием раздела сметы</param>
    Public MustOverride Sub AddChapter(ByVal SmetaNo As String, ByVal chapter As ARPS.Chapter)

    ''' <summary>Добавить Расчет по позиции</summary>
    ''' <param name="SmetaNo">Номер Сметы или Локального сметного расчёта, к которому принадлежит позиция</param>
    ''' <param name="position">Строка с описанием работы по позиции для расчёта по позиции</param>
    Public MustOverride Sub AddPosition(ByVal SmetaNo As String, ByVal position As ARPS.Position)

    ''' <summary>Добавить Ресурс в смету</summary>
    ''' <param name="SmetaNo">Номер Сметы или Локального сметного расчёта, к которому принадлежит ресурс</param>
    ''' <param name="resource">Строка с описанием ресурса</param>
    Public MustOverride Sub AddResource(ByVal SmetaNo As String, ByVal resource As ARPS.Resource)

    ''' <summary>Добавить в смету Коэффицинт</summary>
    ''' <param name="SmetaNo">Номер Сметы или Локального сметного расчёта, к которому принадлежит коэффициент</param>
    ''' <param name="coeff">Строка с описанием коэффициента</param>
    Public MustOverride Sub AddCoeff(ByVal SmetaNo As String, ByVal coeff As ARPS.Coeff)

    ''' <summary>Добавить в смету Лимит расценок</summary>
    ''' <param name="SmetaNo">Номер Сметы или Локального сметного расчёта, к которому принадлежит лимит</param>
    ''' <param name="limit">Строка с описанием лимита</param>
    Public MustOverride Sub AddLimit(ByVal SmetaNo As String, ByVal limit As ARPS.LimitCost)
End Class
End Namespace
