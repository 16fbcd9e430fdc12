' Supplies fixed lookup lists for the estimate type and for a coefficient's kind, target and
' operator. Each nested class pairs a Byte Id with a Russian display name and has a shared GetList
' that builds a BindingList in a set order. Every Id shown fits in a Byte, but some lists are not
' in Id order, so entries have to be found by Id rather than by list position.
Namespace Smeta
Public Class ArpsCBList
    ''' <summary>
    '''  Класс определения типа сметы (Для изменения коэффициентов)
    ''' </summary>
    ''' <remarks>
    ''' Определяет тип сметы, заказчика или подрядчика
    ''' </remarks>
    Public Class SmetaType
        ''' <summary>
        ''' Public fields behind the read-only Id and Name properties; the fields can still be
        ''' written directly, the properties cannot.
        ''' </summary>
        Public _Id As Byte
        Public _Name As String
        Public ReadOnly Property Id As Byte
            Get
                Return _Id
            End Get
        End Property
        Public ReadOnly Property Name As String
            Get
                Return _Name
            End Get
        End Property
        ''' <summary>
        ''' Stores the values as given; nothing checks for repeated Ids or empty names.
        ''' </summary>
        Public Sub New(Id As Byte, Name As String)
            _Id = Id
            _Name = Name
        End Sub
        ''' <summary>Определяет типы сметы (Для изменения коэффициентов)</summary>
        Public Shared Function GetList() As ComponentModel.BindingList(Of SmetaType)
            ' A new list is built on every call, so changes one caller makes to its list do not
            ' reach another caller.
            Dim SmetaTypeList As ComponentModel.BindingList(Of SmetaType) = New ComponentModel.BindingList(Of SmetaType)()
            ' Id 0 is the contractor's estimate and Id 1 the customer's; here the list index and
            ' the Id are the same.
            SmetaTypeList.Add(New SmetaType(0, "Смета подрядчика"))
            SmetaTypeList.Add(New SmetaType(1, "Смета заказчика"))
            Return SmetaTypeList
        End Function
    End Class

    ''' <summary>
    ''' Holds the three lookup classes that describe a coefficient: its kind, what it applies to,
    ''' and its operator.
    ''' </summary>
    Public Class Coeff
        ''' <summary>Определяет тип коэффициента (Для изменения коэффициентов)</summary>
        Public Class CoeffType
            ''' <summary>
            ''' Same public-field and read-only-property pattern as SmetaType.
            ''' </summary>
            Public _Id As Byte
            Public _Name As String
            Public ReadOnly Property Id As Byte
                Get
                    Return _Id
                End Get
            End Property
            Public ReadOnly Property Name As String
                Get
                    Return _Name
                End Get
            End Property
            Public Sub New(Id As Byte, Name As String)
                _Id = Id
                _Name = Name
            End Sub
            Public Shared Function GetList() As ComponentModel.BindingList(Of CoeffType)
                Dim CoeffTypeList As ComponentModel.BindingList(Of CoeffType) =
                        New ComponentModel.BindingList(Of CoeffType)()
                ' Ids are not contiguous: 0 to 4 and 10 cover inflation, winter price rise,
                ' overhead norm, profit norm, work conditions and others, while 121 and 122 are
                ' first- and second-level overhead norms. These two are listed right after Id 2,
                ' so Id 3 sits at index 5 and Id 10 at index 7.
                CoeffTypeList.Add(New CoeffType(0, "коэффициент учета инфляции"))
                CoeffTypeList.Add(New CoeffType(1, "коэффициент зимнего удорожания"))
                CoeffTypeList.Add(New CoeffType(2, "норматив накладных расходов"))
                CoeffTypeList.Add(New CoeffType(121, "норматив накладных расходов 1го уровня"))
                CoeffTypeList.Add(New CoeffType(122, "норматив накладных расходов 2го уровня"))
                CoeffTypeList.Add(New CoeffType(3, "норматив сметной прибыли"))
                CoeffTypeList.Add(New CoeffType(4, "коэффициент учета условий работ"))
                CoeffTypeList.Add(New CoeffType(10, "прочие коэффициенты"))
                Return CoeffTypeList
            End Function
        End Class


        ''' <summary>Определяет, к чему применяется коэффициент (Для изменения коэффициентов)</summary>
        Public Class CoeffApplyesTo
            Public _Id As Byte
            Public _Name As String
            Public ReadOnly Property Id As Byte
                Get
                    Return _Id
                End Get
            End Property
            Public ReadOnly Property Name As String
                Get
                    Return _Name
                End Get
            End Property
            Public Sub New(Id As Byte, Name As String)
                _Id = Id
                _Name = Name
            End Sub
            ''' <summary>Определяет, к чему применяется коэффициент (Для изменения коэффициентов)</summary>
            Public Shared Function GetList() As ComponentModel.BindingList(Of CoeffApplyesTo)
                Dim CoeffApplyesToList As ComponentModel.BindingList(Of CoeffApplyesTo) =
                        New ComponentModel.BindingList(Of CoeffApplyesTo)()
                ' Ids 0 to 5 name single cost or labour parts (wages, machine running, materials,
                ' machinist wages, worker and machinist labour), 10 is direct costs, and 101 to
                ' 105 are wider groups: all, payroll fund, equipment, first-level overhead and
                ' overhead. Id 10 is at index 6 and Id 101 at index 7.
                CoeffApplyesToList.Add(New CoeffApplyesTo(0, "заработная плата"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(1, "эксплуатация машин и механизмов"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(2, "стоимость материалов"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(3, "заработная плата механизаторов"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(4, "трудозатраты основных рабочих"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(5, "трудозатраты механизаторов"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(10, "прямые затраты"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(101, "все"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(102, "ФОТ"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(103, "оборудование"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(104, "накладные расходы 1 уровня"))
                CoeffApplyesToList.Add(New CoeffApplyesTo(105, "накладные расходы"))
                Return CoeffApplyesToList
            End Function
        End Class

        ''' <summary> Определяет оператор коэффициента (Для изменения коэффициентов) </summary>
        Public Class CoeffOperator
            Public _Id As Byte
            Public _Name As String
            Public ReadOnly Property Id As Byte
                Get
                    Return _Id
                End Get
            End Property
            Public ReadOnly Property Name As String
                Get
                    Return _Name
                End Get
            End Property
            Public Sub New(Id As Byte, Name As String)
                _Id = Id
                _Name = Name
            End Sub
            ''' <summary> Определяет оператор коэффициента (Для изменения коэффициентов) </summary>
            Public Shared Function GetList() As ComponentModel.BindingList(Of CoeffOperator)
                Dim CoeffOperatorList As ComponentModel.BindingList(Of CoeffOperator) =
                        New ComponentModel.BindingList(Of CoeffOperator)()
                ' 0 is multiplication, 1 division, 2 addition and 3 subtraction; the list index
                ' equals the Id.
                CoeffOperatorList.Add(New CoeffOperator(0, "умножение"))
                CoeffOperatorList.Add(New CoeffOperator(1, "деление"))
                CoeffOperatorList.Add(New CoeffOperator(2, "сложение"))
                CoeffOperatorList.Add(New CoeffOperator(3, "вычитание"))
                Return CoeffOperatorList
            End Function
        End Class
    End Class

End Class
End Namespace
