Imports System.IO
Imports System.Text
Imports Microsoft.Office.Interop
Namespace Smeta
    Partial Class ARPSScheme
        Private sr As StreamReader = Nothing
        Friend Shared CoeffFieldNames() As String = {"Код записи", "Тип поправки", "К чему относится поправка", "Действие", _
                                                     "Значение поправочного коэффициента", "Наименование поправочного коэффициента", _
                                                     "Обоснование поправочного коэффициента"}
        Friend Shared LimitCostFieldNames() As String = {"Код записи", "Наименование затрат", "Коэффициент", "Сумма затрат", _
                                                         "Сумма с учетом данного вида затрат"}
        Friend Shared StandartIdFieldNames() As String = {"Код записи", "Наименование и версия стандарта", _
                                                          "Наименование программы", "Версия программы"}
        Friend Shared SmetaIdFieldNames() As String = {"Код записи", "Номер договора или объекта", _
                                                       "Наименование договора или объекта", "Адрес объекта", _
                                                       "Номер документа или наименование передаваемой сметы", _
                                                       "Наименование документа", "Наименование организации-заказчика", _
                                                       "ФИО представителя организации-заказчика", _
                                                       "Наименование организации-подрядчика", _
                                                       "ФИО представителя организации-подрядчика", _
                                                       "Наименование организации-субподрядчика", _
                                                       "ФИО представителя организации-субподрядчика", _
                                                       "ФИО составителя документа", "ФИО контролера документа", _
                                                       "Общая стоимость работ по передаваемому документу", _
                                                       "В каких ценах составлен документ", _
                                                       "Период за который составлен документ", "Код стройки", _
                                                       "Наименование стройки", _
                                                       "Основание для разработки передаваемого документа", _
                                                       "Обозначение нормативной базы"}

        Private Shared Function checkMeasure(ByVal measure As String) As String
            If measure.Length > 0 Then
                If measure = "м" Then measure = "метр"
                If IsNumeric(measure(0)) Then measure = "x" & measure
                If measure.Length > 32 Then measure = measure.Substring(0, 32)
            End If
            Return measure
        End Function

        Public Sub New(ByVal path As String)
            sr = New StreamReader(path, Encoding.GetEncoding(866))
        End Sub

        Private Shared Sub checkCode(ByRef code As String, ByVal name As String)
            If code = String.Empty Then
                code = If(name, String.Empty).Substring(0, Math.Min(3, If(name, String.Empty).Length)).ToUpper().Trim()
                If code = String.Empty Then code = "None"
            End If
        End Sub

        ''' <summary>
        ''' Допустимые значения поля записи
        ''' </summary>
        Public MustInherit Class FieldAllowedValues
            Protected values As New Dictionary(Of String, String)
            Protected Sub New()
            End Sub
            Default Public Overridable ReadOnly Property Description(ByVal val As String) As String
                Get
                    If values.ContainsKey(val) Then
                        Return values(val)
                    Else
                        Return String.Empty
                    End If
                End Get
            End Property
        End Class

        ''' <summary>
        ''' Значения кода записи
        ''' </summary>
        Public Class LineCodeValues : Inherits FieldAllowedValues
            Public Sub New()
                values.Add(0, "комментарий")
                values.Add(1, "идентификация стандарта")
                values.Add(3, "идентификация документа")
                values.Add(10, "заголовок раздела")
                values.Add(20, "позиция")
                values.Add(25, "поправочный коэффициент")
                values.Add(30, "ресурс")
                values.Add(50, "лимитированные затраты")
            End Sub
        End Class

        ''' <summary>
        ''' <para>
        ''' Тип функциональной записи без разбивки 
        ''' </para>
        ''' </summary>
        Enum RecordType As Short
            ''' <summary>
            ''' <para>
            ''' Неопределенный тип
            ''' </para>
            ''' </summary>
            None = -1
            ''' <summary>
            ''' <para>
            ''' Информация о нормативной базе (5 или 504)
            ''' </para>
            ''' </summary>
            StdID = 1
            ''' <summary>
            ''' <para>
            ''' Комментарий к документу (5 или 504)
            ''' </para>
            ''' </summary>
            Comment = 0
            ''' <summary>
            ''' <para>
            ''' Заголовок раздела (10)
            ''' </para>
            ''' </summary>
            Chapter = 10
            ''' <summary>
            ''' <para>
            ''' Запись для позиции (20)
            ''' </para>
            ''' </summary>
            Task = 20
            ''' <summary>
            ''' <para>
            ''' Задание указанное как  ресурс
            ''' </para>
            ''' </summary>
            TaskAsRes = -20
            ''' <summary>
            ''' <para>
            ''' Запись для ресурса (30)
            ''' </para>
            ''' </summary>
            Res = 30
            ''' <summary>
            ''' <para>
            ''' Запись данных сметы (5 или 504)
            ''' </para>
            ''' </summary>
            DocID = 3
            ''' <summary>
            ''' Запись поправочных коэффициентов (25)
            ''' </summary>
            Coeff = 25
            ''' <summary>
            ''' Запись лимитированных затрат (50)
            ''' </summary>
            LimitCost = 50
            ''' <summary>
            ''' Количество записей
            ''' </summary>
            Max = 51
        End Enum
        ''' <summary>
        ''' <para>
        ''' Тип записи 
        ''' </para>
        ''' </summary>
        Enum CoeffType
            ''' <summary>
            ''' <para>
            ''' коэффициент учета инфляции (коэффициент пересчета сметных цен)
            ''' </para>
            ''' </summary>
            Inflation = 0
            ''' <summary>
            ''' <para> 
            ''' коэффициент зимнего удорожания
            ''' </para>
            ''' </summary>
            Winter = 1
            ''' <summary>
            ''' <para>
            ''' норматив накладных расходов
            ''' </para>
            ''' </summary>
            Overheads = 2
            ''' <summary>
            ''' <para>
            ''' норматив сметной прибыли
            ''' </para>
            ''' </summary>
            Profit = 3
            ''' <summary>
            ''' <para> 
            ''' коэффициент учета условий работ
            ''' </para>
            ''' </summary>
            WorkConditions = 4
            ''' <summary>
            ''' <para> 
            ''' прочие коэфф. В этом случае в поле Прочие пишется в технологической части 
            ''' </para>
            ''' </summary>
            Other = 10
            Overheads1 = 121
            Overheads2 = 122
        End Enum
        ''' <summary>
        ''' <para> Коэффициент применяется в 
        ''' </para>
        ''' </summary>
        Enum CoeffApplyesTo
            ''' <summary>
            ''' заработная плата
            ''' </summary>
            BasicSalary = 0
            ''' <summary>
            ''' эксплуатация машин и механизмов
            ''' </summary>
            MachMechExpl = 1
            ''' <summary>
            ''' стоимость материалов
            ''' </summary>
            MaterialCost = 2
            ''' <summary>
            ''' заработная плата механизаторов
            ''' </summary>
            MachinistSalary = 3
            ''' <summary>
            ''' трудозатраты основных рабочих
            ''' </summary>
            BaseWork = 4
            ''' <summary>
            ''' трудозатраты механизаторов
            ''' </summary>
            MachinistWork = 5
            ''' <summary>
            ''' прямые затраты
            ''' </summary>
            DirectCosts = 10
            All = 101
            Salary = 102
            Equipment = 103
            Overheads1 = 104
            Overheads = 105
        End Enum
        ''' <summary>
        ''' <para>
        ''' Действие коэффициента</para>
        ''' </summary>
        Enum CoeffOperator
            ''' <summary>
            ''' Умножение
            ''' </summary>
            Multiplication = 0
            ''' <summary>
            ''' Деление
            ''' </summary>
            Dividing = 1
            ''' <summary>
            ''' Сложение
            ''' </summary>
            Addition = 2
            ''' <summary>
            ''' Вычитание
            ''' </summary>
            Subtraction = 3
        End Enum
    End Class
End Namespace
