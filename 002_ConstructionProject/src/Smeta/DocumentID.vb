Namespace Smeta
    Partial Class ARPSScheme
        ''' <summary> Идентификация документа в файле (заголовок сметы)
        '''</summary>
        Public Class DocumentID : Inherits Record
            Public DogNo As String 'Номер договора
            Public DogName As String 'Наименование договора (объекта)
            Public ObjAddress As String 'Адрес объекта
            Public DocNo As String 'Номер документа или наименование передаваемой сметы
            Public DocName As String 'Наименование документа
            Public CustOrg As String 'Наименование организации-заказчика
            Public Customer As String 'ФИО представителя организации-заказчика
            Public ContrOrg As String 'Наименование организации-подрядчика
            Public Contractor As String 'ФИО представителя организации-подрядчика
            Public SubContrOrg As String 'Наименование организации-субподрядчика
            Public SubContractor As String 'ФИО представителя организации-субподрядчика
            Public Autor As String 'ФИО составителя документа
            Public Controler As String 'ФИО контролера документа
            Public Cost As Double = 0.0 'Общая стоимость работ по передаваемому документу, тыс.руб.
            Public PricePeriod As Integer 'В каких ценах составлен документ
            Public Period As Date 'Период, за который составлен документ
            Public BuildCode As String 'Код стройки
            Public BuildName As String 'Наименование стройки
            Public Justification As String 'Основание для разработки передаваемого документа
            Public NormBase As String 'Обозначение нормативной базы
            'Параметры АС УАВР, добавленные для работы в учетной подсистеме
            Public UASTS_ID As Guid
            'Поле однозначно идентифицирует объект учетной подсистемы: отчетный документ, договор или групповое задание (объект).
            'Для каждой строки таблицы должно быть уникальным.
            Public UASTS_TIP As String
            'В данном поле указывается тип организации заказчик/подрядчик/субподрядчик.
            Public UASTS_TIPPJ As String
            'В поле указывается код типового плана наблюдений, для отчетного документа, формируемого по данному типовому плану наблюдений.
            Public UASTS_CONTN As String
            'В поле указывается наименование организации-подрядчика, с которой заключен договор / на основании которого сформирован отчетный документ.
            Public UASTS_CONTD As String
            'В поле указывается номер договора, заключенного с организацией-подрядчиком или номер документа в соответствии с которым сформирован отчет.
            Public UASTS_IDDC As String
            'В поле указывается идентификатор договора, заключенного с организацией-подрядчиком для сверки с базой данных учетной подсистемы. В поле вводится наименование федерального округа, в котором расположено наблюдаемое месторождение.
            Public UASTS_CODEI As String
            'В поле указывается код организации (заказчика, подрядчика, субподрядчика) передающей отчетный документ.
            Public UASTS_NAMEI As String
            'В поле указывается наименование организации (заказчика, подрядчика, субподрядчика) передающей отчетный документ.
            Public UASTS_OKPOI As String
            'В поле указывается код ОКПО организации передающей отчетный документ.
            Public UASTS_MAILI As String
            'В поле указывается адрес организации передающей отчетный документ. 
            'В данном поле нельзя использовать символ «;» (точка с запятой). При использовании данного символа в этом поле запись, содержащая этот символ, не будет загружена в учетную подсистему.
            Public UASTS_SUBCONTD As String
            'В поле указывается номер договора, заключенного с организацией-субподрядчиком.
            Public UASTS_SUBCONTN As String
            'В поле указывается наименование организации-субподрядчика, с которой заключен договор.
            Public UASTS_DATEO As String
            'В поле указывается дата составления отчета. В поле вводится дата в формате ГГГГ-ММ-ДД.
            Public UASTS_NUMACTS As String
            'В поле указывается номер Акта.
            Friend Shared FieldNames() As String = New String() {"Код записи", "Номер договора", _
                                                                 "Наименование договора (объекта)", "Адрес объекта", _
                                                                 "Номер документа/наименование сметы", _
                                                                 "Наименование документа", _
                                                                 "Наименование организации-заказчика", "ФИО заказчика", _
                                                                 "Наименование организации-подрядчика", "ФИО подрядчика", _
                                                                 "Наименование организации-субподрядчика", "ФИО субподрядчика", _
                                                                 "ФИО составителя", "ФИО контролера", "Общая стоимость", _
                                                                 "В каких ценах", "Период", "Код стройки", "Наименование стройки", _
                                                                 "Основание", "Обозначение нормативной базы"}

            Friend Shared FieldAllowedValues() As FieldAllowedValues = New FieldAllowedValues() {New LineCodeValues}
            Public Sub New(ByVal initializer As Loader, ByVal data As Object)
                MyBase.New(RecordType.DocID)
                If Not initializer Is Nothing Then initializer.Init(Me, data)
                CheckField()
            End Sub
            Public Sub New()
                MyBase.New(RecordType.DocID)
                CheckField()
            End Sub


            Private Sub CheckField()
                ' Для нормальной работы
                If PricePeriod = Nothing Then PricePeriod = Date.Now().Year
                If Period = Nothing Then Period = Date.Today
            End Sub

        End Class
    End Class
End Namespace
